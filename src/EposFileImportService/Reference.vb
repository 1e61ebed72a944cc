' Defines a SOAP client for a remote file import web service, along with the XML-serialisable
' record types it sends and receives. Each synchronous method packs its arguments into an object
' array and passes it to the base class Invoke under the operation name, then casts element zero
' of the reply to the declared return type. Each asynchronous call goes through a userState
' overload. That overload caches a completion delegate in a private field and calls InvokeAsync;
' when the call finishes, the matching private handler wraps the base InvokeCompletedEventArgs and
' raises the public Completed event. The record classes are property bags whose public property
' names and XmlType namespace fix the element names on the wire. Option Strict Off allows implicit
' narrowing conversions and late binding throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EposFileImportService
    
    Partial Public Class FileImportService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for StockNetLicenceRequestAsync. It starts as Nothing and is set on
        ''' the first async call, so every later call on this proxy instance reuses one delegate.
        ''' </summary>
        Private StockNetLicenceRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each callback field belongs to exactly one operation and is filled only by that
        ''' operation's userState overload. If two operations shared a field, completions of one
        ''' would be routed to the other's handler and raise the wrong event.
        ''' </summary>
        Private UpdateAPIAccessOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetStockNetURLDiscoveryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStockNetLicenseInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetLastUpdateDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StockNetUpDateRecOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPosLinkReleasesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetReleasesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event StockNetLicenceRequestCompleted As StockNetLicenceRequestCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateAPIAccessCompleted As UpdateAPIAccessCompletedEventHandler
        
        '''<remarks/>
        Public Event SetStockNetURLDiscoveryCompleted As SetStockNetURLDiscoveryCompletedEventHandler
        
        '''<remarks/>
        Public Event GetStockNetLicenseInfoCompleted As GetStockNetLicenseInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event SetLastUpdateDateCompleted As SetLastUpdateDateCompletedEventHandler
        
        '''<remarks/>
        Public Event StockNetUpDateRecCompleted As StockNetUpDateRecCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPosLinkReleasesCompleted As GetPosLinkReleasesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetReleasesCompleted As GetReleasesCompletedEventHandler
        
        '''<remarks/>
        Public Event AddTemplateCompleted As AddTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Overloads Sub StockNetLicenceRequestAsync(ByVal szCompanyCode As String, ByVal szCompanyName As String, ByVal szLocationCode As String, ByVal szLocationName As String, ByVal szLocationSerial As String, ByVal userState As Object)
            ' The delegate is created only while the field is empty, so the AddressOf allocation
            ' happens once per proxy instance rather than on each call.
            If (Me.StockNetLicenceRequestOperationCompleted Is Nothing) Then
                Me.StockNetLicenceRequestOperationCompleted = AddressOf Me.OnStockNetLicenceRequestOperationCompleted
            End If
            ' The values are serialized positionally against the parameters of the client method
            ' with this name, so the array order must match. userState comes back unchanged in the
            ' completion arguments, which lets a caller tell concurrent calls apart.
            Me.InvokeAsync("StockNetLicenceRequest", New Object() {szCompanyCode, szCompanyName, szLocationCode, szLocationName, szLocationSerial}, Me.StockNetLicenceRequestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled. The
        ''' base class posts it through the synchronization context captured when the call began.
        ''' </summary>
        Private Sub OnStockNetLicenceRequestOperationCompleted(ByVal arg As Object)
            ' StockNetLicenceRequestCompletedEvent is the backing delegate Visual Basic creates
            ' for the event. Checking it skips building event arguments when no handler is
            ' attached; in that case the outcome, including any error, is discarded.
            If (Not (Me.StockNetLicenceRequestCompletedEvent) Is Nothing) Then
                ' CType throws InvalidCastException if arg is any other type. The base class
                ' supplies InvokeCompletedEventArgs here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the reply values, with the operation's return value at index 0.
                ' Error, Cancelled and UserState are copied across so handlers can check for
                ' failure before reading the result.
                RaiseEvent StockNetLicenceRequestCompleted(Me, New StockNetLicenceRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/UpdateAPIAccess", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateAPIAccess(ByVal szPassword As String, ByVal szCompanyCode As String, ByVal szAppGUID As String, ByVal szDescription As String, ByVal iTokenHours As Integer, ByVal objApiDetails() As cAPIDetRec, ByVal szAESHash As String) As Object
            ' Invoke blocks until the reply arrives. It finds this method by the name passed, so
            ' the string must equal the method's own name, and it throws a SoapException or
            ' WebException on a service fault or transport failure.
            Dim results() As Object = Me.Invoke("UpdateAPIAccess", New Object() {szPassword, szCompanyCode, szAppGUID, szDescription, iTokenHours, objApiDetails, szAESHash})
            ' UpdateAPIAccess is declared As Object, so the caller receives whatever the
            ' serializer produced for the reply element and must convert it itself.
            Return CType(results(0),Object)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateAPIAccessAsync(ByVal szPassword As String, ByVal szCompanyCode As String, ByVal szAppGUID As String, ByVal szDescription As String, ByVal iTokenHours As Integer, ByVal objApiDetails() As cAPIDetRec, ByVal szAESHash As String)
            ' Passes Nothing as userState. Calls started this way cannot be told apart by
            ' UserState in the completed handler.
            Me.UpdateAPIAccessAsync(szPassword, szCompanyCode, szAppGUID, szDescription, iTokenHours, objApiDetails, szAESHash, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateAPIAccessAsync(ByVal szPassword As String, ByVal szCompanyCode As String, ByVal szAppGUID As String, ByVal szDescription As String, ByVal iTokenHours As Integer, ByVal objApiDetails() As cAPIDetRec, ByVal szAESHash As String, ByVal userState As Object)
            ' Same lazy delegate caching as the other async operations, using this operation's own
            ' field.
            If (Me.UpdateAPIAccessOperationCompleted Is Nothing) Then
                Me.UpdateAPIAccessOperationCompleted = AddressOf Me.OnUpdateAPIAccessOperationCompleted
            End If
            ' Sends the same seven arguments in the same order as the synchronous UpdateAPIAccess,
            ' so both paths build the same request. The objApiDetails array is serialized element
            ' by element in array order.
            Me.InvokeAsync("UpdateAPIAccess", New Object() {szPassword, szCompanyCode, szAppGUID, szDescription, iTokenHours, objApiDetails, szAESHash}, Me.UpdateAPIAccessOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateAPIAccessOperationCompleted(ByVal arg As Object)
            ' No handler attached means the completion, including any Error, is dropped silently.
            If (Not (Me.UpdateAPIAccessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the raw Results array. For this operation
                ' index 0 is a plain Object, as in the synchronous call.
                RaiseEvent UpdateAPIAccessCompleted(Me, New UpdateAPIAccessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/SetStockNetURLDiscovery", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetStockNetURLDiscovery(ByVal szPassword As String, ByVal sCompanyCode As String, ByVal szWebServiceURL As String) As cSetStockNetURLDiscoveryResult
            ' With the Wrapped parameter style, each value becomes a child element named after the
            ' matching declared parameter. Both the order here and the parameter names, such as
            ' sCompanyCode, therefore shape the request.
            Dim results() As Object = Me.Invoke("SetStockNetURLDiscovery", New Object() {szPassword, sCompanyCode, szWebServiceURL})
            ' If the reply carries no result element, results(0) is Nothing and so is the returned
            ' object, so callers reading m_bError must test for Nothing first.
            Return CType(results(0),cSetStockNetURLDiscoveryResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetStockNetURLDiscoveryAsync(ByVal szPassword As String, ByVal sCompanyCode As String, ByVal szWebServiceURL As String)
            ' Forwards to the userState overload with Nothing, so both overloads share one
            ' completion path and raise the same event.
            Me.SetStockNetURLDiscoveryAsync(szPassword, sCompanyCode, szWebServiceURL, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetStockNetURLDiscoveryAsync(ByVal szPassword As String, ByVal sCompanyCode As String, ByVal szWebServiceURL As String, ByVal userState As Object)
            If (Me.SetStockNetURLDiscoveryOperationCompleted Is Nothing) Then
                Me.SetStockNetURLDiscoveryOperationCompleted = AddressOf Me.OnSetStockNetURLDiscoveryOperationCompleted
            End If
            ' The arguments match the synchronous SetStockNetURLDiscovery exactly. The password
            ' travels as an ordinary string element in the request body.
            Me.InvokeAsync("SetStockNetURLDiscovery", New Object() {szPassword, sCompanyCode, szWebServiceURL}, Me.SetStockNetURLDiscoveryOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetStockNetURLDiscoveryOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler exists; otherwise the result object built by
            ' the service is never read.
            If (Not (Me.SetStockNetURLDiscoveryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetStockNetURLDiscoveryCompleted(Me, New SetStockNetURLDiscoveryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetStockNetLicenseInfo", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStockNetLicenseInfo(ByVal sCompanyCode As String, ByVal sCompanyName As String) As cStockNetLicenseInfoResult
            ' Unlike UpdateAPIAccess and SetStockNetURLDiscovery, this operation sends no password
            ' argument; the request carries only the two company strings.
            Dim results() As Object = Me.Invoke("GetStockNetLicenseInfo", New Object() {sCompanyCode, sCompanyName})
            ' CType from Object to a class type is a reference cast here. A reply deserialized as
            ' some other type would throw InvalidCastException rather than convert.
            Return CType(results(0),cStockNetLicenseInfoResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetStockNetLicenseInfoAsync(ByVal sCompanyCode As String, ByVal sCompanyName As String)
            ' Forwards with Nothing as userState to the single overload that starts the call.
            Me.GetStockNetLicenseInfoAsync(sCompanyCode, sCompanyName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetStockNetLicenseInfoAsync(ByVal sCompanyCode As String, ByVal sCompanyName As String, ByVal userState As Object)
            If (Me.GetStockNetLicenseInfoOperationCompleted Is Nothing) Then
                Me.GetStockNetLicenseInfoOperationCompleted = AddressOf Me.OnGetStockNetLicenseInfoOperationCompleted
            End If
            ' Same two arguments in the same order as the synchronous call, so either path yields
            ' the same cStockNetLicenseInfoResult shape.
            Me.InvokeAsync("GetStockNetLicenseInfo", New Object() {sCompanyCode, sCompanyName}, Me.GetStockNetLicenseInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStockNetLicenseInfoOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before unpacking, as in every other completion handler.
            If (Not (Me.GetStockNetLicenseInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStockNetLicenseInfoCompleted(Me, New GetStockNetLicenseInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/SetLastUpdateDate", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetLastUpdateDate(ByVal szKey As String, ByVal eAppType As eApplicationType) As cSetUpdateDateResult
            ' eAppType is an enum, which the serializer writes as the member's name. Renaming or
            ' removing members of eApplicationType therefore changes what the service receives.
            Dim results() As Object = Me.Invoke("SetLastUpdateDate", New Object() {szKey, eAppType})
            ' The result type is shared with no other operation, so a later change to this reply
            ' affects only SetLastUpdateDate callers.
            Return CType(results(0),cSetUpdateDateResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetLastUpdateDateAsync(ByVal szKey As String, ByVal eAppType As eApplicationType)
            ' Passes Nothing as userState; concurrent calls made this way share that token.
            Me.SetLastUpdateDateAsync(szKey, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetLastUpdateDateAsync(ByVal szKey As String, ByVal eAppType As eApplicationType, ByVal userState As Object)
            If (Me.SetLastUpdateDateOperationCompleted Is Nothing) Then
                Me.SetLastUpdateDateOperationCompleted = AddressOf Me.OnSetLastUpdateDateOperationCompleted
            End If
            ' szKey and eAppType are sent in that order, matching the synchronous method's
            ' parameters.
            Me.InvokeAsync("SetLastUpdateDate", New Object() {szKey, eAppType}, Me.SetLastUpdateDateOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetLastUpdateDateOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing is listening.
            If (Not (Me.SetLastUpdateDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetLastUpdateDateCompleted(Me, New SetLastUpdateDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/StockNetUpDateRec", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockNetUpDateRec(ByVal szCompanyCode As String, ByVal szCompanyName As String, ByVal szLocationCode As String, ByVal szLocationName As String) As cStockNetLicenceResult
            ' All four arguments are String, so swapping two still compiles but sends each value
            ' under the other's element name. Company values come first, then location values.
            Dim results() As Object = Me.Invoke("StockNetUpDateRec", New Object() {szCompanyCode, szCompanyName, szLocationCode, szLocationName})
            ' Returns Nothing when the reply omits its result element.
            Return CType(results(0),cStockNetLicenceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockNetUpDateRecAsync(ByVal szCompanyCode As String, ByVal szCompanyName As String, ByVal szLocationCode As String, ByVal szLocationName As String)
            ' Forwards with Nothing as userState.
            Me.StockNetUpDateRecAsync(szCompanyCode, szCompanyName, szLocationCode, szLocationName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockNetUpDateRecAsync(ByVal szCompanyCode As String, ByVal szCompanyName As String, ByVal szLocationCode As String, ByVal szLocationName As String, ByVal userState As Object)
            If (Me.StockNetUpDateRecOperationCompleted Is Nothing) Then
                Me.StockNetUpDateRecOperationCompleted = AddressOf Me.OnStockNetUpDateRecOperationCompleted
            End If
            ' Argument order must stay identical to the synchronous StockNetUpDateRec.
            Me.InvokeAsync("StockNetUpDateRec", New Object() {szCompanyCode, szCompanyName, szLocationCode, szLocationName}, Me.StockNetUpDateRecOperationCompleted, userState)
        End Sub
        
        Private Sub OnStockNetUpDateRecOperationCompleted(ByVal arg As Object)
            ' Completion is reported only when a handler is attached.
            If (Not (Me.StockNetUpDateRecCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StockNetUpDateRecCompleted(Me, New StockNetUpDateRecCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetPosLinkReleases", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPosLinkReleases(ByVal bBeta As Boolean) As cPosLinkReleaseResult()
            ' bBeta is the only argument. Depending on the reply, the returned array may be
            ' Nothing or empty, so callers must handle both before indexing.
            Dim results() As Object = Me.Invoke("GetPosLinkReleases", New Object() {bBeta})
            ' The cast targets an array type; each element is a cPosLinkReleaseResult built by the
            ' serializer.
            Return CType(results(0),cPosLinkReleaseResult())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPosLinkReleasesAsync(ByVal bBeta As Boolean)
            ' Forwards with Nothing as userState.
            Me.GetPosLinkReleasesAsync(bBeta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPosLinkReleasesAsync(ByVal bBeta As Boolean, ByVal userState As Object)
            If (Me.GetPosLinkReleasesOperationCompleted Is Nothing) Then
                Me.GetPosLinkReleasesOperationCompleted = AddressOf Me.OnGetPosLinkReleasesOperationCompleted
            End If
            ' A one-element argument array; the Boolean is serialized as an ordinary element.
            Me.InvokeAsync("GetPosLinkReleases", New Object() {bBeta}, Me.GetPosLinkReleasesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPosLinkReleasesOperationCompleted(ByVal arg As Object)
            ' Drops the completion when there are no subscribers.
            If (Not (Me.GetPosLinkReleasesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPosLinkReleasesCompleted(Me, New GetPosLinkReleasesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/GetReleases", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReleases(ByVal bBeta As Boolean, ByVal eAppType As eApplicationType) As cPosLinkReleaseResult()
            ' Returns the same array type as GetPosLinkReleases, with eAppType added and
            ' serialized by enum member name.
            Dim results() As Object = Me.Invoke("GetReleases", New Object() {bBeta, eAppType})
            ' Same Nothing-or-empty handling applies as for GetPosLinkReleases.
            Return CType(results(0),cPosLinkReleaseResult())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetReleasesAsync(ByVal bBeta As Boolean, ByVal eAppType As eApplicationType)
            ' Forwards with Nothing as userState.
            Me.GetReleasesAsync(bBeta, eAppType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetReleasesAsync(ByVal bBeta As Boolean, ByVal eAppType As eApplicationType, ByVal userState As Object)
            If (Me.GetReleasesOperationCompleted Is Nothing) Then
                Me.GetReleasesOperationCompleted = AddressOf Me.OnGetReleasesOperationCompleted
            End If
            ' bBeta then eAppType, matching the synchronous GetReleases.
            Me.InvokeAsync("GetReleases", New Object() {bBeta, eAppType}, Me.GetReleasesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetReleasesOperationCompleted(ByVal arg As Object)
            ' Completion is raised only when a handler exists.
            If (Not (Me.GetReleasesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetReleasesCompleted(Me, New GetReleasesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalnodex.co.uk/FileImportService/AddTemplate", RequestNamespace:="http://www.jalnodex.co.uk/FileImportService", ResponseNamespace:="http://www.jalnodex.co.uk/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplate(ByVal szCompanyCode As String, ByVal objTemplate As cWebTemplate, ByVal bDelete As Boolean) As Boolean
            ' objTemplate is serialized through cWebTemplate's public properties, and bDelete
            ' travels as a plain Boolean. The reply is a single Boolean.
            Dim results() As Object = Me.Invoke("AddTemplate", New Object() {szCompanyCode, objTemplate, bDelete})
            ' If results(0) is Nothing, Visual Basic's conversion returns False rather than
            ' throwing, so a missing reply value reads the same as a False one.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddTemplateAsync(ByVal szCompanyCode As String, ByVal objTemplate As cWebTemplate, ByVal bDelete As Boolean)
            ' Forwards with Nothing as userState.
            Me.AddTemplateAsync(szCompanyCode, objTemplate, bDelete, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddTemplateAsync(ByVal szCompanyCode As String, ByVal objTemplate As cWebTemplate, ByVal bDelete As Boolean, ByVal userState As Object)
            If (Me.AddTemplateOperationCompleted Is Nothing) Then
                Me.AddTemplateOperationCompleted = AddressOf Me.OnAddTemplateOperationCompleted
            End If
            ' The template object is serialized when the request is written, so its contents at
            ' that moment are what the service receives.
            Me.InvokeAsync("AddTemplate", New Object() {szCompanyCode, objTemplate, bDelete}, Me.AddTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTemplateOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.AddTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddTemplateCompleted(Me, New AddTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows hides the base member of the same name and exposes it publicly on this
            ' class. It forwards userState so the base class can find the pending call started
            ' with that token; that call's Completed event then reports Cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host is localhost and whose port is 1024 or
        ''' higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance, returns False before reaching the Uri
            ' constructor, which would throw on them.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed string, so only
            ' absolute URLs continue past this point.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold, and the host comparison ignores case. Host localhost with
            ' port 8080 gives True. Host localhost with no explicit port uses the http default of
            ' 80 and gives False. Any other host gives False whatever the port.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cGetTemplatesResult
        
        ''' <summary>
        ''' Each private field backs one public property. The XmlSerializer reads and writes the
        ''' properties, so the property names, not these fields, become the XML element names.
        ''' DebuggerStepThrough makes the debugger step over these accessors.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorField As String
        
        ''' <summary>
        ''' Deserializes to Nothing when the reply has no such element, so check before looping.
        ''' Each element is a cWebTemplate.
        ''' </summary>
        Private m_arrTemplatesField() As cWebTemplate
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szError() As String
            Get
                Return Me.m_szErrorField
            End Get
            Set
                Me.m_szErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_arrTemplates() As cWebTemplate()
            Get
                Return Me.m_arrTemplatesField
            End Get
            Set
                Me.m_arrTemplatesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cWebTemplate
        
        ''' <summary>
        ''' Holds a GUID string and an array of text lines. This is the type AddTemplate sends and
        ''' the type cGetTemplatesResult.m_arrTemplates holds.
        ''' </summary>
        Private m_szGUIDField As String
        
        ''' <summary>
        ''' Serialized in array order, so the lines arrive at the service in the order they are
        ''' stored here. Nothing yields no line elements.
        ''' </summary>
        Private m_szTemplateLineField() As String
        
        '''<remarks/>
        Public Property m_szGUID() As String
            Get
                Return Me.m_szGUIDField
            End Get
            Set
                Me.m_szGUIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szTemplateLine() As String()
            Get
                Return Me.m_szTemplateLineField
            End Get
            Set
                Me.m_szTemplateLineField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cSetUpdateDateResult
        
        ''' <summary>
        ''' Returned by SetLastUpdateDate. If the reply omits a member it keeps its .NET default:
        ''' False for the Boolean, Nothing for the String.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorDescField As String
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szErrorDesc() As String
            Get
                Return Me.m_szErrorDescField
            End Get
            Set
                Me.m_szErrorDescField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cStockNetLicenseInfoResult
        
        ''' <summary>
        ''' Returned by GetStockNetLicenseInfo. Every field keeps its .NET default when the reply
        ''' omits its element: False for Booleans, 0 for numbers, Nothing for strings.
        ''' </summary>
        Private m_bCompanyFoundField As Boolean
        
        Private m_szErrorDescField As String
        
        Private m_lLicenseHeadIDField As Long
        
        ''' <summary>
        ''' eStockNetType is read back by enum member name. A name in the reply that the enum lacks
        ''' makes deserialization fail, so the synchronous call throws.
        ''' </summary>
        Private m_eStockNetTypeField As eStockNetType
        
        Private m_bOnlineOrderingEnabledField As Boolean
        
        Private m_bLoyaltyEnabledField As Boolean
        
        Private m_bRoomsEnabledField As Boolean
        
        Private m_bCashlessEnabledField As Boolean
        
        ''' <summary>
        ''' Declared Long to match the schema's 64-bit integer, so values above Integer.MaxValue are
        ''' read without overflow.
        ''' </summary>
        Private m_lMaxLocationsAllowedField As Long
        
        Private m_bEDIEnabledField As Boolean
        
        Private m_bDisableWootricField As Boolean
        
        Private m_bHidePelviVioTabField As Boolean
        
        Private m_bShowEPoSManagerWorkspaceField As Boolean
        
        Private m_bWorkspaceUserMigrationModeEnabledField As Boolean
        
        ''' <summary>
        ''' Date is not nullable. When the reply omits this element the field stays at
        ''' Date.MinValue, which callers must treat as not supplied.
        ''' </summary>
        Private m_dtUserMigrationModeExpirationField As Date
        
        Private m_szAccessOrganisationIdField As String
        
        Private m_szAccessSubscriptionIdField As String
        
        Private m_szAccessPublicKeyField As String
        
        ''' <summary>
        ''' Carried as a plain string like every other text member, and serialized and stored on
        ''' this object in the same way.
        ''' </summary>
        Private m_szAccessPrivateKeyField As String
        
        ''' <summary>
        ''' A plain Integer rather than an enum, so any number the service sends is accepted without
        ''' a deserialization error, unlike m_eStockNetType.
        ''' </summary>
        Private m_iWorkSpaceEnvironmentField As Integer
        
        Private m_szAccessUrlFriendlyNameField As String
        
        '''<remarks/>
        Public Property m_bCompanyFound() As Boolean
            Get
                Return Me.m_bCompanyFoundField
            End Get
            Set
                Me.m_bCompanyFoundField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szErrorDesc() As String
            Get
                Return Me.m_szErrorDescField
            End Get
            Set
                Me.m_szErrorDescField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lLicenseHeadID() As Long
            Get
                Return Me.m_lLicenseHeadIDField
            End Get
            Set
                Me.m_lLicenseHeadIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_eStockNetType() As eStockNetType
            Get
                Return Me.m_eStockNetTypeField
            End Get
            Set
                Me.m_eStockNetTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bOnlineOrderingEnabled() As Boolean
            Get
                Return Me.m_bOnlineOrderingEnabledField
            End Get
            Set
                Me.m_bOnlineOrderingEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bLoyaltyEnabled() As Boolean
            Get
                Return Me.m_bLoyaltyEnabledField
            End Get
            Set
                Me.m_bLoyaltyEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bRoomsEnabled() As Boolean
            Get
                Return Me.m_bRoomsEnabledField
            End Get
            Set
                Me.m_bRoomsEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bCashlessEnabled() As Boolean
            Get
                Return Me.m_bCashlessEnabledField
            End Get
            Set
                Me.m_bCashlessEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_lMaxLocationsAllowed() As Long
            Get
                Return Me.m_lMaxLocationsAllowedField
            End Get
            Set
                Me.m_lMaxLocationsAllowedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bEDIEnabled() As Boolean
            Get
                Return Me.m_bEDIEnabledField
            End Get
            Set
                Me.m_bEDIEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bDisableWootric() As Boolean
            Get
                Return Me.m_bDisableWootricField
            End Get
            Set
                Me.m_bDisableWootricField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bHidePelviVioTab() As Boolean
            Get
                Return Me.m_bHidePelviVioTabField
            End Get
            Set
                Me.m_bHidePelviVioTabField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bShowEPoSManagerWorkspace() As Boolean
            Get
                Return Me.m_bShowEPoSManagerWorkspaceField
            End Get
            Set
                Me.m_bShowEPoSManagerWorkspaceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bWorkspaceUserMigrationModeEnabled() As Boolean
            Get
                Return Me.m_bWorkspaceUserMigrationModeEnabledField
            End Get
            Set
                Me.m_bWorkspaceUserMigrationModeEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_dtUserMigrationModeExpiration() As Date
            Get
                Return Me.m_dtUserMigrationModeExpirationField
            End Get
            Set
                Me.m_dtUserMigrationModeExpirationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccessOrganisationId() As String
            Get
                Return Me.m_szAccessOrganisationIdField
            End Get
            Set
                Me.m_szAccessOrganisationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccessSubscriptionId() As String
            Get
                Return Me.m_szAccessSubscriptionIdField
            End Get
            Set
                Me.m_szAccessSubscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccessPublicKey() As String
            Get
                Return Me.m_szAccessPublicKeyField
            End Get
            Set
                Me.m_szAccessPublicKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccessPrivateKey() As String
            Get
                Return Me.m_szAccessPrivateKeyField
            End Get
            Set
                Me.m_szAccessPrivateKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_iWorkSpaceEnvironment() As Integer
            Get
                Return Me.m_iWorkSpaceEnvironmentField
            End Get
            Set
                Me.m_iWorkSpaceEnvironmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szAccessUrlFriendlyName() As String
            Get
                Return Me.m_szAccessUrlFriendlyNameField
            End Get
            Set
                Me.m_szAccessUrlFriendlyNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cSetStockNetURLDiscoveryResult
        
        ''' <summary>
        ''' Returned by SetStockNetURLDiscovery. It has the same two-member shape as
        ''' cSetUpdateDateResult but is a separate type, so one cannot be assigned to the other.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorDescField As String
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szErrorDesc() As String
            Get
                Return Me.m_szErrorDescField
            End Get
            Set
                Me.m_szErrorDescField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cAPIDetRec
        
        ''' <summary>
        ''' One Integer per record. UpdateAPIAccess sends an array of these, serialized one element
        ''' per record in array order.
        ''' </summary>
        Private m_iFunctionIDField As Integer
        
        '''<remarks/>
        Public Property m_iFunctionID() As Integer
            Get
                Return Me.m_iFunctionIDField
            End Get
            Set
                Me.m_iFunctionIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.jalnodex.co.uk/FileImportService")>  _
    Public Class cStockNetLicenceResult
        
        ''' <summary>
        ''' Returned by StockNetUpDateRec. The six members are independent and nothing here checks
        ''' them against each other, so a reply may set any combination of the Boolean flags.
        ''' </summary>
        Private m_bErrorField As Boolean
        
        Private m_szErrorDescField As String
        
        Private m_szPayCodeField As String
        
        Private m_bRecordFoundField As Boolean
        
        Private m_bRecordAddedField As Boolean
        
        ''' <summary>
        ''' Comes back as its own element, separate from the location code sent in the request.
        ''' </summary>
        Private m_szLocationCodeField As String
        
        '''<remarks/>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szErrorDesc() As String
            Get
                Return Me.m_szErrorDescField
            End Get
            Set
                Me.m_szErrorDescField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szPayCode() As String
            Get
                Return Me.m_szPayCodeField
            End Get
            Set
                Me.m_szPayCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bRecordFound() As Boolean
            Get
                Return Me.m_bRecordFoundField
            End Get
            Set
                Me.m_bRecordFoundField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_bRecordAdded() As Boolean
            Get
                Return Me.m_bRecordAddedField
            End Get
            Set
                Me.m_bRecordAddedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property m_szLocationCode() As String
            Get
                Return Me.m_szLocationCodeField
            End Get
            Set
                Me.m_szLocationCodeField = value
            End Set
        End Property
    End Class
    
End Namespace
