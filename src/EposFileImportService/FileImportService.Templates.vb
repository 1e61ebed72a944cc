' Client-side SOAP proxy that lets the program call a remote file import service to fetch
' templates, release lists, payment codes, licence numbers and credentials. Each operation has a
' blocking method that sends a wrapped document/literal request through the inherited Invoke and
' casts the first returned element to the result type. Most operations also have a pair of Async
' overloads: the one without userState passes Nothing to the other. That overload lazily creates a
' completion delegate, and when the call finishes the delegate re-raises the outcome as a typed
' Completed event. Option Strict Off allows late binding and implicit narrowing in this file,
' though every result conversion here uses an explicit CType.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetTemplates", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTemplates(ByVal szCompanyCode As String) As cGetTemplatesResult
            ' Invoke serialises the argument array in the order given, matching the wrapped
            ' request element, and blocks until the response arrives; a SOAP fault surfaces as an
            ' exception here rather than as a return value.
            Dim results() As Object = Me.Invoke("GetTemplates", New Object() {szCompanyCode})
            ' The wrapped response carries the return value as its first element, so index 0 is
            ' the result; a reply whose body maps to a different type makes CType throw
            ' InvalidCastException.
            Return CType(results(0),cGetTemplatesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTemplatesAsync(ByVal szCompanyCode As String)
            ' Passing Nothing as userState means callers cannot tell overlapping calls apart, and
            ' the base class rejects a second outstanding call that shares the same state object.
            Me.GetTemplatesAsync(szCompanyCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTemplatesAsync(ByVal szCompanyCode As String, ByVal userState As Object)
            ' The completion delegate is created on first use and reused afterwards, so repeated
            ' async calls do not allocate a new delegate each time.
            If (Me.GetTemplatesOperationCompleted Is Nothing) Then
                Me.GetTemplatesOperationCompleted = AddressOf Me.OnGetTemplatesOperationCompleted
            End If
            ' InvokeAsync returns immediately; errors and cancellation are not thrown here but
            ' reported later through the Completed event arguments.
            Me.InvokeAsync("GetTemplates", New Object() {szCompanyCode}, Me.GetTemplatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronisation context that was current when the async call started, so
        ''' handlers of a UI thread are raised on that thread.
        ''' </summary>
        Private Sub OnGetTemplatesOperationCompleted(ByVal arg As Object)
            ' GetTemplatesCompletedEvent is the hidden backing field VB creates for the event;
            ' with no subscribers the result is silently dropped.
            If (Not (Me.GetTemplatesCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs to this callback, which
                ' makes the cast from Object valid.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler
                ' must check Error and Cancelled before reading the typed result.
                RaiseEvent GetTemplatesCompleted(Me, New GetTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetKVReleases", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetKVReleases() As cPosLinkReleaseResult()
            ' New Object(-1) {} is an empty array, since an upper bound of -1 gives zero elements;
            ' the request carries no parameters.
            Dim results() As Object = Me.Invoke("GetKVReleases", New Object(-1) {})
            ' The result is an array, so the cast targets cPosLinkReleaseResult(); an empty
            ' response element can leave this Nothing rather than an empty array.
            Return CType(results(0),cPosLinkReleaseResult())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetKVReleasesAsync()
            Me.GetKVReleasesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetKVReleasesAsync(ByVal userState As Object)
            If (Me.GetKVReleasesOperationCompleted Is Nothing) Then
                Me.GetKVReleasesOperationCompleted = AddressOf Me.OnGetKVReleasesOperationCompleted
            End If
            ' Same empty argument array as the synchronous call, so both paths send an identical
            ' request body.
            Me.InvokeAsync("GetKVReleases", New Object(-1) {}, Me.GetKVReleasesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetKVReleasesOperationCompleted(ByVal arg As Object)
            ' Same subscriber check as the other completion handlers, so an unhandled
            ' GetKVReleasesCompleted costs nothing beyond the call itself.
            If (Not (Me.GetKVReleasesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetKVReleasesCompleted(Me, New GetKVReleasesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetPaymentCode", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPaymentCode(ByVal lLicenceNo As Long, ByVal szSerialNo As String) As cPaymentCodeResult
            ' lLicenceNo is a 64-bit Long, so it serialises as a long value; the order licence
            ' then serial must match the service's wrapped request element.
            Dim results() As Object = Me.Invoke("GetPaymentCode", New Object() {lLicenceNo, szSerialNo})
            Return CType(results(0),cPaymentCodeResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPaymentCodeAsync(ByVal lLicenceNo As Long, ByVal szSerialNo As String)
            Me.GetPaymentCodeAsync(lLicenceNo, szSerialNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPaymentCodeAsync(ByVal lLicenceNo As Long, ByVal szSerialNo As String, ByVal userState As Object)
            If (Me.GetPaymentCodeOperationCompleted Is Nothing) Then
                Me.GetPaymentCodeOperationCompleted = AddressOf Me.OnGetPaymentCodeOperationCompleted
            End If
            ' The argument array mirrors the synchronous call exactly, so any change to parameter
            ' order must be made in both places.
            Me.InvokeAsync("GetPaymentCode", New Object() {lLicenceNo, szSerialNo}, Me.GetPaymentCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPaymentCodeOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing field rather than the event itself, because VB only lets a
            ' class test its own event through that field.
            If (Not (Me.GetPaymentCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPaymentCodeCompleted(Me, New GetPaymentCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetLicenceNumber", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicenceNumber(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szDescription As String, ByVal szIPAddress As String, ByVal szPCID As String, ByVal szPosVersion As String, ByVal iGenMethod As Integer) As cCheckLicenceResult
            ' Eight arguments are sent positionally; swapping adjacent strings such as szIPAddress
            ' and szPCID would compile but send wrong data, because names are not checked.
            Dim results() As Object = Me.Invoke("GetLicenceNumber", New Object() {sCompanyCode, szLocation, lTillNo, szDescription, szIPAddress, szPCID, szPosVersion, iGenMethod})
            ' Returns Nothing if the response carries no result element, so callers should test
            ' for Nothing before reading fields.
            Return CType(results(0),cCheckLicenceResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLicenceNumberAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szDescription As String, ByVal szIPAddress As String, ByVal szPCID As String, ByVal szPosVersion As String, ByVal iGenMethod As Integer)
            ' Forwards all eight arguments unchanged and adds Nothing as userState.
            Me.GetLicenceNumberAsync(sCompanyCode, szLocation, lTillNo, szDescription, szIPAddress, szPCID, szPosVersion, iGenMethod, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLicenceNumberAsync(ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long, ByVal szDescription As String, ByVal szIPAddress As String, ByVal szPCID As String, ByVal szPosVersion As String, ByVal iGenMethod As Integer, ByVal userState As Object)
            If (Me.GetLicenceNumberOperationCompleted Is Nothing) Then
                Me.GetLicenceNumberOperationCompleted = AddressOf Me.OnGetLicenceNumberOperationCompleted
            End If
            ' The positional argument list must stay identical to the one at the synchronous call,
            ' or the two paths would send different requests.
            Me.InvokeAsync("GetLicenceNumber", New Object() {sCompanyCode, szLocation, lTillNo, szDescription, szIPAddress, szPCID, szPosVersion, iGenMethod}, Me.GetLicenceNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLicenceNumberOperationCompleted(ByVal arg As Object)
            ' Skips building the event arguments when nobody is listening.
            If (Not (Me.GetLicenceNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args wrap the raw Results array, so the licence result is read
                ' from that array's first element inside the args class.
                RaiseEvent GetLicenceNumberCompleted(Me, New GetLicenceNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.posvendor.example/FileImportService/GetCredentials", RequestNamespace:="http://www.posvendor.example/FileImportService", ResponseNamespace:="http://www.posvendor.example/FileImportService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCredentials(ByVal sKey As String, ByVal sCompanyCode As String, ByVal szLocation As String, ByVal lTillNo As Long) As cGetCredentialsResult
            ' Sends the key first, then company, location and till; unlike the other operations
            ' shown, this one has only a blocking form here.
            Dim results() As Object = Me.Invoke("GetCredentials", New Object() {sKey, sCompanyCode, szLocation, lTillNo})
            ' As with the other calls, a non-matching response type makes CType throw rather than
            ' return Nothing.
            Return CType(results(0),cGetCredentialsResult)
        End Function
        
        '''<remarks/>
        Public Event LocationUpdateToVersionV2Completed As LocationUpdateToVersionV2CompletedEventHandler
        
        '''<remarks/>
        Public Event UnflagRepatchCompleted As UnflagRepatchCompletedEventHandler
        
        '''<remarks/>
        Public Event PosLinkVersionValidv2Completed As PosLinkVersionValidv2CompletedEventHandler
        
        '''<remarks/>
        Public Event PosLinkVersionValidv3Completed As PosLinkVersionValidv3CompletedEventHandler
        
        '''<remarks/>
        Public Event PosLinkVersionValidCompleted As PosLinkVersionValidCompletedEventHandler
        
        '''<remarks/>
        Public Event ProxyRequestCompleted As ProxyRequestCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateStockNetVersionCompleted As UpdateStockNetVersionCompletedEventHandler
        
    End Class
    
End Namespace
