' Wraps a remote SOAP booking service in an HTTP client proxy whose endpoint comes from
' application settings. Each remote operation is offered two ways. A blocking call sends its
' arguments through Invoke and casts the first element of the reply. A pair of Async overloads
' passes a lazily cached SendOrPostCallback to InvokeAsync, and a private handler then turns the
' InvokeCompletedEventArgs into the operation's own event arguments and raises its Completed
' event. The constructor and the shadowed Url and UseDefaultCredentials properties share one flag.
' Through it, default credentials that were switched on automatically for a localhost endpoint are
' switched off again when the endpoint moves elsewhere.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkPlayLinkWebService

    ''' <summary>
    ''' The binding name ties every SoapDocumentMethod below to one SOAP binding in the service
    ''' description. DebuggerStepThrough makes the debugger step over this class's members instead
    ''' of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(name:="PosLinkPlayLinkServiceSoap", [Namespace]:="http://bookingservice.example/")>  _
    Public Class PosLinkPlayLinkService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Each of these callback fields is created the first time its Async overload runs and
        ''' reused afterwards. It stays Nothing until then.
        ''' </summary>
        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback

        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback

        Private GetPlayLinkBookingsOperationCompleted As System.Threading.SendOrPostCallback

        Private GetPlayLinkBookingOperationCompleted As System.Threading.SendOrPostCallback

        Private GetPlayLinkBookingsDetailOperationCompleted As System.Threading.SendOrPostCallback

        Private GetCheckInDataOperationCompleted As System.Threading.SendOrPostCallback

        Private HandlePlayLinkCheckInCheckOutOperationCompleted As System.Threading.SendOrPostCallback

        Private testOperationCompleted As System.Threading.SendOrPostCallback

        Private UpdatePlayLinkBookingOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Holds False only while default credentials were turned on by the constructor for a
        ''' localhost endpoint. Any write through the UseDefaultCredentials property, or a non-local
        ''' starting endpoint, sets it True. After that the Url setter never changes credentials
        ''' again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            MyBase.New()
            ' Goes through the shadowed Url setter below. The settings value must be an absolute
            ' URI, because the next line parses it with New Uri and a malformed or relative string
            ' throws there.
            Me.Url = My.MySettings.Default.PosLink_PosLinkPlayLinkWebService_PosLinkPlayLinkService
            ' For example, a localhost endpoint on port 8080 counts as local, so default
            ' credentials are enabled. The same host on port 80 does not, so they stay at the base
            ' default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting endpoint, the flag is set True so that later Url
                ' changes leave the credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Declared Shadows, so the credential logic below runs only when the proxy is used through
        ''' this class's type. Code that holds it as a SoapHttpClientProtocol sets the base Url
        ''' directly and skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Switches credentials off only when all three hold: the current endpoint is
                ' local, the credentials were enabled automatically, and the new endpoint is not
                ' local. Trace: the constructor loads a localhost:8080 URL, giving credentials
                ' True and the flag False; assigning a remote host then gives credentials False.
                ' Writing MyBase.UseDefaultCredentials rather than the property keeps the flag
                ' False. Moving back to localhost later does not turn the credentials on again.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' This assignment has to come after the check, because the check reads the old
                ' endpoint from MyBase.Url. A new value that cannot be parsed throws inside the
                ' check, so the stored URL is left unchanged.
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Also declared Shadows, so it is bypassed when the proxy is set through a base-class
        ''' reference.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any write marks the value as chosen by the caller, even one that repeats the
                ' current value. From then on the Url setter stops adjusting credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        ''' <summary>
        ''' Each Completed event fires only for calls started through the matching Async overload.
        ''' Handlers must be attached before that call; a handler attached later misses a call that
        ''' has already finished.
        ''' </summary>
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler

        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler

        Public Event GetPlayLinkBookingsCompleted As GetPlayLinkBookingsCompletedEventHandler

        Public Event GetPlayLinkBookingCompleted As GetPlayLinkBookingCompletedEventHandler

        Public Event GetPlayLinkBookingsDetailCompleted As GetPlayLinkBookingsDetailCompletedEventHandler

        Public Event GetCheckInDataCompleted As GetCheckInDataCompletedEventHandler

        Public Event HandlePlayLinkCheckInCheckOutCompleted As HandlePlayLinkCheckInCheckOutCompletedEventHandler

        Public Event testCompleted As testCompletedEventHandler

        Public Event UpdatePlayLinkBookingCompleted As UpdatePlayLinkBookingCompletedEventHandler

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bookingservice.example/KeepAlive", RequestNamespace:="http://bookingservice.example/", ResponseNamespace:="http://bookingservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive() As Boolean
            ' Invoke finds the call's metadata by this method-name string, so the string must
            ' match the name of the attributed method it sits in. New Object(-1) {} is a
            ' zero-length array, because KeepAlive sends no parameters. results(0) holds the
            ' decoded return value, and a SOAP fault surfaces as an exception from Invoke.
            Dim results() As Object = Me.Invoke("KeepAlive", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function

        Public Overloads Sub KeepAliveAsync()
            ' Same as the userState overload but with no caller state, so the completion handler
            ' cannot tell overlapping KeepAlive calls apart.
            Me.KeepAliveAsync(Nothing)
        End Sub

        Public Overloads Sub KeepAliveAsync(ByVal userState As Object)
            ' The delegate is built once and then shared by every later KeepAlive async call on
            ' this instance.
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            ' Returns at once. The result arrives later through OnKeepAliveOperationCompleted,
            ' which the base class calls with an InvokeCompletedEventArgs.
            Me.InvokeAsync("KeepAlive", New Object(-1) {}, Me.KeepAliveOperationCompleted, userState)
        End Sub

        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            ' KeepAliveCompletedEvent is the backing delegate Visual Basic creates for the event.
            ' When nothing is subscribed it is Nothing, and the completion is dropped without
            ' building any arguments.
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The full Results array, the Error, the Cancelled flag and the caller's UserState
                ' are handed on unchanged to the typed arguments.
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bookingservice.example/ServiceTest", RequestNamespace:="http://bookingservice.example/", ResponseNamespace:="http://bookingservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szKey As String) As cServiceTestResult
            ' The key is the only element, so the request body carries a single szKey element
            ' inside the wrapper.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szKey})
            Return CType(results(0),cServiceTestResult)
        End Function

        Public Overloads Sub ServiceTestAsync(ByVal szKey As String)
            Me.ServiceTestAsync(szKey, Nothing)
        End Sub

        Public Overloads Sub ServiceTestAsync(ByVal szKey As String, ByVal userState As Object)
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            Me.InvokeAsync("ServiceTest", New Object() {szKey}, Me.ServiceTestOperationCompleted, userState)
        End Sub

        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bookingservice.example/GetPlayLinkBookings", RequestNamespace:="http://bookingservice.example/", ResponseNamespace:="http://bookingservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPlayLinkBookings(ByVal szKey As String, ByVal iBookingArea As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eStatus As eBookingStatus) As cGetPlayLinkBookingsResult
            ' The array order must follow the method's parameter order, because Invoke matches
            ' values to parameters by position. The date goes as three separate integers with no
            ' check here that they form a valid day. The eBookingStatus value is written by
            ' XmlSerializer as its enum member name.
            Dim results() As Object = Me.Invoke("GetPlayLinkBookings", New Object() {szKey, iBookingArea, iDay, iMonth, iYear, eStatus})
            Return CType(results(0),cGetPlayLinkBookingsResult)
        End Function

        Public Overloads Sub GetPlayLinkBookingsAsync(ByVal szKey As String, ByVal iBookingArea As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eStatus As eBookingStatus)
            Me.GetPlayLinkBookingsAsync(szKey, iBookingArea, iDay, iMonth, iYear, eStatus, Nothing)
        End Sub

        Public Overloads Sub GetPlayLinkBookingsAsync(ByVal szKey As String, ByVal iBookingArea As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eStatus As eBookingStatus, ByVal userState As Object)
            If (Me.GetPlayLinkBookingsOperationCompleted Is Nothing) Then
                Me.GetPlayLinkBookingsOperationCompleted = AddressOf Me.OnGetPlayLinkBookingsOperationCompleted
            End If
            ' Sends the same six values in the same order as the blocking call, so any change to
            ' the parameter list has to be made in both places.
            Me.InvokeAsync("GetPlayLinkBookings", New Object() {szKey, iBookingArea, iDay, iMonth, iYear, eStatus}, Me.GetPlayLinkBookingsOperationCompleted, userState)
        End Sub

        Private Sub OnGetPlayLinkBookingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPlayLinkBookingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPlayLinkBookingsCompleted(Me, New GetPlayLinkBookingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bookingservice.example/GetPlayLinkBooking", RequestNamespace:="http://bookingservice.example/", ResponseNamespace:="http://bookingservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPlayLinkBooking(ByVal szKey As String, ByVal lBookingRef As Long) As cGetPlayLinkBookingResult
            ' The booking reference is a Long and is serialized as an XML long.
            Dim results() As Object = Me.Invoke("GetPlayLinkBooking", New Object() {szKey, lBookingRef})
            Return CType(results(0),cGetPlayLinkBookingResult)
        End Function

        Public Overloads Sub GetPlayLinkBookingAsync(ByVal szKey As String, ByVal lBookingRef As Long)
            Me.GetPlayLinkBookingAsync(szKey, lBookingRef, Nothing)
        End Sub

        Public Overloads Sub GetPlayLinkBookingAsync(ByVal szKey As String, ByVal lBookingRef As Long, ByVal userState As Object)
            If (Me.GetPlayLinkBookingOperationCompleted Is Nothing) Then
                Me.GetPlayLinkBookingOperationCompleted = AddressOf Me.OnGetPlayLinkBookingOperationCompleted
            End If
            Me.InvokeAsync("GetPlayLinkBooking", New Object() {szKey, lBookingRef}, Me.GetPlayLinkBookingOperationCompleted, userState)
        End Sub

        Private Sub OnGetPlayLinkBookingOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPlayLinkBookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPlayLinkBookingCompleted(Me, New GetPlayLinkBookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bookingservice.example/GetPlayLinkBookingsDetail", RequestNamespace:="http://bookingservice.example/", ResponseNamespace:="http://bookingservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPlayLinkBookingsDetail(ByVal szKey As String, ByVal lHeadID As Long) As cGetPlayLinkBookingsDetailResult
            ' Follows the same pattern as GetPlayLinkBooking, but the second value is the head
            ' identifier.
            Dim results() As Object = Me.Invoke("GetPlayLinkBookingsDetail", New Object() {szKey, lHeadID})
            Return CType(results(0),cGetPlayLinkBookingsDetailResult)
        End Function

        Public Overloads Sub GetPlayLinkBookingsDetailAsync(ByVal szKey As String, ByVal lHeadID As Long)
            Me.GetPlayLinkBookingsDetailAsync(szKey, lHeadID, Nothing)
        End Sub

        Public Overloads Sub GetPlayLinkBookingsDetailAsync(ByVal szKey As String, ByVal lHeadID As Long, ByVal userState As Object)
            If (Me.GetPlayLinkBookingsDetailOperationCompleted Is Nothing) Then
                Me.GetPlayLinkBookingsDetailOperationCompleted = AddressOf Me.OnGetPlayLinkBookingsDetailOperationCompleted
            End If
            Me.InvokeAsync("GetPlayLinkBookingsDetail", New Object() {szKey, lHeadID}, Me.GetPlayLinkBookingsDetailOperationCompleted, userState)
        End Sub

        Private Sub OnGetPlayLinkBookingsDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPlayLinkBookingsDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPlayLinkBookingsDetailCompleted(Me, New GetPlayLinkBookingsDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bookingservice.example/GetCheckInData", RequestNamespace:="http://bookingservice.example/", ResponseNamespace:="http://bookingservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCheckInData(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer) As cGetCheckInDataResult
            ' Same day, month and year split as GetPlayLinkBookings, without the area and status
            ' arguments.
            Dim results() As Object = Me.Invoke("GetCheckInData", New Object() {szKey, iDay, iMonth, iYear})
            Return CType(results(0),cGetCheckInDataResult)
        End Function

        Public Overloads Sub GetCheckInDataAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer)
            Me.GetCheckInDataAsync(szKey, iDay, iMonth, iYear, Nothing)
        End Sub

        Public Overloads Sub GetCheckInDataAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal userState As Object)
            If (Me.GetCheckInDataOperationCompleted Is Nothing) Then
                Me.GetCheckInDataOperationCompleted = AddressOf Me.OnGetCheckInDataOperationCompleted
            End If
            Me.InvokeAsync("GetCheckInData", New Object() {szKey, iDay, iMonth, iYear}, Me.GetCheckInDataOperationCompleted, userState)
        End Sub

        Private Sub OnGetCheckInDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCheckInDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCheckInDataCompleted(Me, New GetCheckInDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bookingservice.example/HandlePlayLinkCheckInCheckOut", RequestNamespace:="http://bookingservice.example/", ResponseNamespace:="http://bookingservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandlePlayLinkCheckInCheckOut(ByVal szKey As String, ByVal sFileName As String, <System.Xml.Serialization.XmlElement(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal eCheckMode As eBookingStatus) As cHandlePlayLinkCheckInCheckOutResult
            Dim results() As Object = Me.Invoke("HandlePlayLinkCheckInCheckOut", New Object() {szKey, sFileName, arrBuff, lDataLength, eCheckMode})
            Return CType(results(0),cHandlePlayLinkCheckInCheckOutResult)
        End Function

        ''' <summary>
        ''' Unlike the blocking method, this parameter has no base64Binary attribute. Encoding still
        ''' follows the attributed HandlePlayLinkCheckInCheckOut method, because InvokeAsync looks
        ''' it up by the name passed to it.
        ''' </summary>
        Public Overloads Sub HandlePlayLinkCheckInCheckOutAsync(ByVal szKey As String, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal eCheckMode As eBookingStatus)
            Me.HandlePlayLinkCheckInCheckOutAsync(szKey, sFileName, arrBuff, lDataLength, eCheckMode, Nothing)
        End Sub

        Public Overloads Sub HandlePlayLinkCheckInCheckOutAsync(ByVal szKey As String, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal eCheckMode As eBookingStatus, ByVal userState As Object)
            If (Me.HandlePlayLinkCheckInCheckOutOperationCompleted Is Nothing) Then
                Me.HandlePlayLinkCheckInCheckOutOperationCompleted = AddressOf Me.OnHandlePlayLinkCheckInCheckOutOperationCompleted
            End If
            Me.InvokeAsync("HandlePlayLinkCheckInCheckOut", New Object() {szKey, sFileName, arrBuff, lDataLength, eCheckMode}, Me.HandlePlayLinkCheckInCheckOutOperationCompleted, userState)
        End Sub

        Private Sub OnHandlePlayLinkCheckInCheckOutOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandlePlayLinkCheckInCheckOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandlePlayLinkCheckInCheckOutCompleted(Me, New HandlePlayLinkCheckInCheckOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bookingservice.example/test", RequestNamespace:="http://bookingservice.example/", ResponseNamespace:="http://bookingservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub test()
            ' The operation has no return value, so the result array from Invoke is discarded and
            ' only a fault can reach the caller.
            Me.Invoke("test", New Object(-1) {})
        End Sub

        Public Overloads Sub testAsync()
            Me.testAsync(Nothing)
        End Sub

        Public Overloads Sub testAsync(ByVal userState As Object)
            If (Me.testOperationCompleted Is Nothing) Then
                Me.testOperationCompleted = AddressOf Me.OntestOperationCompleted
            End If
            Me.InvokeAsync("test", New Object(-1) {}, Me.testOperationCompleted, userState)
        End Sub

        Private Sub OntestOperationCompleted(ByVal arg As Object)
            If (Not (Me.testCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Because test returns nothing, a plain AsyncCompletedEventArgs is enough here,
                ' and the Results array is not passed on.
                RaiseEvent testCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bookingservice.example/UpdatePlayLinkBooking", RequestNamespace:="http://bookingservice.example/", ResponseNamespace:="http://bookingservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePlayLinkBooking(ByVal szKey As String, ByVal sFileName As String, <System.Xml.Serialization.XmlElement(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long) As cUpdatePlayLinkBookingResult
            Dim results() As Object = Me.Invoke("UpdatePlayLinkBooking", New Object() {szKey, sFileName, arrBuff, lDataLength})
            Return CType(results(0),cUpdatePlayLinkBookingResult)
        End Function

        Public Overloads Sub UpdatePlayLinkBookingAsync(ByVal szKey As String, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long)
            Me.UpdatePlayLinkBookingAsync(szKey, sFileName, arrBuff, lDataLength, Nothing)
        End Sub

        Public Overloads Sub UpdatePlayLinkBookingAsync(ByVal szKey As String, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal userState As Object)
            If (Me.UpdatePlayLinkBookingOperationCompleted Is Nothing) Then
                Me.UpdatePlayLinkBookingOperationCompleted = AddressOf Me.OnUpdatePlayLinkBookingOperationCompleted
            End If
            Me.InvokeAsync("UpdatePlayLinkBooking", New Object() {szKey, sFileName, arrBuff, lDataLength}, Me.UpdatePlayLinkBookingOperationCompleted, userState)
        End Sub

        Private Sub OnUpdatePlayLinkBookingOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdatePlayLinkBookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdatePlayLinkBookingCompleted(Me, New UpdatePlayLinkBookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards to the base class, which cancels the pending async call started with the same
        ''' userState. That call's completion event then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A URL of Nothing returns False before parsing is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Throws UriFormatException for relative or malformed text. This exception propagates
            ' out of both the constructor and the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri.Port supplies the scheme's default port when none is written, so an http URL
            ' with no port is read as port 80 and is not treated as local.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

End Namespace
