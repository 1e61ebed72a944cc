' Acts as a SOAP client for a service with six operations. Each operation has a blocking method
' that sends its arguments through Invoke and casts the first returned element to the operation's
' return type. Each also has a pair of Async methods that send the same arguments through
' InvokeAsync. An asynchronous call completes through a private callback, created on first use,
' which wraps the base class's InvokeCompletedEventArgs in an operation-specific argument object
' and raises the matching Completed event only when a handler is attached. The constructor takes
' the endpoint from application settings, and the shadowed Url and UseDefaultCredentials
' properties share one flag that decides whether changing the URL also switches default
' credentials off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WellanexWebServices

    ''' <summary>
    ''' WebServiceBinding declares the binding this client implements. SoapHttpClientProtocol
    ''' supplies Invoke, InvokeAsync, CancelAsync and the Url and credential settings shadowed
    ''' below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Web.Services.WebServiceBindingAttribute(Name:="CustomBinding_IXmlPosService", [Namespace]:="http://tempuri.org/")>
    Public Class EPOSService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' This field and the five after it each hold one operation's completion delegate. Each
        ''' stays Nothing until the first Async call for that operation creates it, and is then
        ''' reused for later calls.
        ''' </summary>
        Private AuthenticateOperationCompleted As System.Threading.SendOrPostCallback

        Private GetVersionOperationCompleted As System.Threading.SendOrPostCallback

        Private VerifyRoomOperationCompleted As System.Threading.SendOrPostCallback

        Private GetRoomdetailsOperationCompleted As System.Threading.SendOrPostCallback

        Private ChargeRoomOperationCompleted As System.Threading.SendOrPostCallback

        Private RegisterPaymentOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' True once the credential choice counts as deliberate: either the constructor saw a
        ''' non-local URL, or UseDefaultCredentials was assigned. While it is False, moving Url from
        ''' a local address to a remote one turns default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        '''<remarks/>
        Public Sub New()
            MyBase.New()
            ' Assigning Me.Url goes through the shadowed setter below, not straight to the base
            ' property.
            Me.Url = My.MySettings.Default.PosLink_WellanexWebServices_EPOSService
            ' An endpoint on host localhost at port 1024 or above gets default credentials
            ' switched on automatically.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which sets the flag True. The next line
                ' must run after it to reset the flag to False, recording the choice as automatic
                ' so a later Url change can undo it.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A remote endpoint counts as explicit from the start, so later Url changes leave
                ' UseDefaultCredentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set(ByVal value As String)
                ' All three conditions must hold: the current URL is local, credentials were never
                ' set explicitly, and the new URL is not local. Example: after the constructor's
                ' automatic setting for localhost port 8080, moving to a remote host turns default
                ' credentials off, while moving to localhost port 9000 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true) _
                    AndAlso (Me.useDefaultCredentialsSetExplicitly = false)) _
                    AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False; going through the
                    ' shadowed setter would mark the choice explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL changes only after the check, because the check must read the old
                ' value from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property

        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set(ByVal value As Boolean)
                MyBase.UseDefaultCredentials = value
                ' Any assignment marks the choice explicit, even one to the current value. After
                ' that, Url changes never alter the credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        '''<remarks/>
        Public Event AuthenticateCompleted As AuthenticateCompletedEventHandler

        '''<remarks/>
        Public Event GetVersionCompleted As GetVersionCompletedEventHandler

        '''<remarks/>
        Public Event VerifyRoomCompleted As VerifyRoomCompletedEventHandler

        '''<remarks/>
        Public Event GetRoomdetailsCompleted As GetRoomdetailsCompletedEventHandler

        '''<remarks/>
        Public Event ChargeRoomCompleted As ChargeRoomCompletedEventHandler

        '''<remarks/>
        Public Event RegisterPaymentCompleted As RegisterPaymentCompletedEventHandler

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://hotelconcepts.com/IXmlPosService/Authenticate", RequestNamespace:="http://hotelconcepts.com/", ResponseNamespace:="http://hotelconcepts.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function Authenticate(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal request As AuthenticateRequest) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> AuthenticateResult
            ' Invoke serializes the request under the operation name and returns the response
            ' values as an array whose element 0 is the return value. A SOAP fault or transport
            ' failure comes out of Invoke as an exception, not as a result.
            Dim results() As Object = Me.Invoke("Authenticate", New Object() {request})
            Return CType(results(0), AuthenticateResult)
        End Function

        '''<remarks/>
        Public Overloads Sub AuthenticateAsync(ByVal request As AuthenticateRequest)
            ' This overload supplies Nothing as user state, so handlers see Nothing in UserState.
            Me.AuthenticateAsync(request, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub AuthenticateAsync(ByVal request As AuthenticateRequest, ByVal userState As Object)
            ' Created on the first asynchronous Authenticate and reused afterwards, so repeated
            ' calls share one delegate instance.
            If (Me.AuthenticateOperationCompleted Is Nothing) Then
                Me.AuthenticateOperationCompleted = AddressOf Me.OnAuthenticateOperationCompleted
            End If
            ' InvokeAsync returns at once, and the base class later calls the stored delegate with
            ' an InvokeCompletedEventArgs. That call is posted through the synchronization context
            ' captured when the call began, so a call started on a UI thread completes there. The
            ' base class rejects a second pending call that reuses the same non-Nothing userState.
            Me.InvokeAsync("Authenticate", New Object() {request}, Me.AuthenticateOperationCompleted, userState)
        End Sub

        Private Sub OnAuthenticateOperationCompleted(ByVal arg As Object)
            ' AuthenticateCompletedEvent is the hidden backing field Visual Basic creates for the
            ' event. When no handler is attached, the result and any error are dropped without
            ' building event arguments.
            If (Not (Me.AuthenticateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged; unpacking the
                ' array is left to the event argument class.
                RaiseEvent AuthenticateCompleted(Me, New AuthenticateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://hotelconcepts.com/IXmlPosService/GetVersion", RequestNamespace:="http://hotelconcepts.com/", ResponseNamespace:="http://hotelconcepts.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetVersion() As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> VersionResult
            ' GetVersion takes no parameters, so it sends an empty array (upper bound -1).
            Dim results() As Object = Me.Invoke("GetVersion", New Object(-1) {})
            Return CType(results(0), VersionResult)
        End Function

        '''<remarks/>
        Public Overloads Sub GetVersionAsync()
            Me.GetVersionAsync(Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub GetVersionAsync(ByVal userState As Object)
            If (Me.GetVersionOperationCompleted Is Nothing) Then
                Me.GetVersionOperationCompleted = AddressOf Me.OnGetVersionOperationCompleted
            End If
            Me.InvokeAsync("GetVersion", New Object(-1) {}, Me.GetVersionOperationCompleted, userState)
        End Sub

        Private Sub OnGetVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVersionCompleted(Me, New GetVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://hotelconcepts.com/IXmlPosService/VerifyRoom", RequestNamespace:="http://hotelconcepts.com/", ResponseNamespace:="http://hotelconcepts.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function VerifyRoom(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal authentication As Authentication, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal request As VerifyRoomRequest) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> VerifyRoomResult
            ' The array order must match this method's parameter order, because the base class
            ' maps each element to the parameter in the same position.
            Dim results() As Object = Me.Invoke("VerifyRoom", New Object() {authentication, request})
            Return CType(results(0), VerifyRoomResult)
        End Function

        '''<remarks/>
        Public Overloads Sub VerifyRoomAsync(ByVal authentication As Authentication, ByVal request As VerifyRoomRequest)
            Me.VerifyRoomAsync(authentication, request, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub VerifyRoomAsync(ByVal authentication As Authentication, ByVal request As VerifyRoomRequest, ByVal userState As Object)
            If (Me.VerifyRoomOperationCompleted Is Nothing) Then
                Me.VerifyRoomOperationCompleted = AddressOf Me.OnVerifyRoomOperationCompleted
            End If
            Me.InvokeAsync("VerifyRoom", New Object() {authentication, request}, Me.VerifyRoomOperationCompleted, userState)
        End Sub

        Private Sub OnVerifyRoomOperationCompleted(ByVal arg As Object)
            If (Not (Me.VerifyRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VerifyRoomCompleted(Me, New VerifyRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://hotelconcepts.com/IXmlPosService/GetRoomdetails", RequestNamespace:="http://hotelconcepts.com/", ResponseNamespace:="http://hotelconcepts.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetRoomdetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal authentication As Authentication, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal request As RoomDetailsRequest) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> RoomDetailsResult
            ' Every operation except Authenticate and GetVersion sends an Authentication object
            ' with its request. Because IsNullable is True, a Nothing argument is sent as a nil
            ' element rather than omitted.
            Dim results() As Object = Me.Invoke("GetRoomdetails", New Object() {authentication, request})
            Return CType(results(0), RoomDetailsResult)
        End Function

        '''<remarks/>
        Public Overloads Sub GetRoomdetailsAsync(ByVal authentication As Authentication, ByVal request As RoomDetailsRequest)
            Me.GetRoomdetailsAsync(authentication, request, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub GetRoomdetailsAsync(ByVal authentication As Authentication, ByVal request As RoomDetailsRequest, ByVal userState As Object)
            If (Me.GetRoomdetailsOperationCompleted Is Nothing) Then
                Me.GetRoomdetailsOperationCompleted = AddressOf Me.OnGetRoomdetailsOperationCompleted
            End If
            Me.InvokeAsync("GetRoomdetails", New Object() {authentication, request}, Me.GetRoomdetailsOperationCompleted, userState)
        End Sub

        Private Sub OnGetRoomdetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRoomdetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRoomdetailsCompleted(Me, New GetRoomdetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://hotelconcepts.com/IXmlPosService/ChargeRoom", RequestNamespace:="http://hotelconcepts.com/", ResponseNamespace:="http://hotelconcepts.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ChargeRoom(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal authentication As Authentication, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal request As ChargeRoomRequest) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ChargeRoomResult
            Dim results() As Object = Me.Invoke("ChargeRoom", New Object() {authentication, request})
            ' Even with Option Strict Off, CType checks the runtime type, so an element of any
            ' other type throws InvalidCastException.
            Return CType(results(0), ChargeRoomResult)
        End Function

        '''<remarks/>
        Public Overloads Sub ChargeRoomAsync(ByVal authentication As Authentication, ByVal request As ChargeRoomRequest)
            Me.ChargeRoomAsync(authentication, request, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub ChargeRoomAsync(ByVal authentication As Authentication, ByVal request As ChargeRoomRequest, ByVal userState As Object)
            If (Me.ChargeRoomOperationCompleted Is Nothing) Then
                Me.ChargeRoomOperationCompleted = AddressOf Me.OnChargeRoomOperationCompleted
            End If
            ' Nothing here prevents a second ChargeRoomAsync while one is pending. Each completion
            ' raises ChargeRoomCompleted separately, and the calls are told apart only by
            ' UserState.
            Me.InvokeAsync("ChargeRoom", New Object() {authentication, request}, Me.ChargeRoomOperationCompleted, userState)
        End Sub

        Private Sub OnChargeRoomOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChargeRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChargeRoomCompleted(Me, New ChargeRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://hotelconcepts.com/IXmlPosService/RegisterPayment", RequestNamespace:="http://hotelconcepts.com/", ResponseNamespace:="http://hotelconcepts.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function RegisterPayment(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal authentication As Authentication, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal request As RegisterPaymentRequest) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> String
            Dim results() As Object = Me.Invoke("RegisterPayment", New Object() {authentication, request})
            ' The return value is a plain string, and a nil response element comes back as
            ' Nothing.
            Return CType(results(0), String)
        End Function

        '''<remarks/>
        Public Overloads Sub RegisterPaymentAsync(ByVal authentication As Authentication, ByVal request As RegisterPaymentRequest)
            Me.RegisterPaymentAsync(authentication, request, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub RegisterPaymentAsync(ByVal authentication As Authentication, ByVal request As RegisterPaymentRequest, ByVal userState As Object)
            If (Me.RegisterPaymentOperationCompleted Is Nothing) Then
                Me.RegisterPaymentOperationCompleted = AddressOf Me.OnRegisterPaymentOperationCompleted
            End If
            Me.InvokeAsync("RegisterPayment", New Object() {authentication, request}, Me.RegisterPaymentOperationCompleted, userState)
        End Sub

        Private Sub OnRegisterPaymentOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RegisterPaymentCompleted(Me, New RegisterPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call that was started with this userState; its completion is
            ' still raised, with Cancelled set to True.
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Only a URI whose host text is localhost and whose port is 1024 or above counts as a
        ''' local service.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL counts as remote and never reaches the Uri constructor.
            If ((url Is Nothing) _
                OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string throws UriFormatException here, and the exception
            ' propagates out of the constructor or the Url setter.
            Dim uri As System.Uri = New System.Uri(url)
            If ((uri.Port >= 1024) _
                AndAlso (String.Compare(uri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

End Namespace
