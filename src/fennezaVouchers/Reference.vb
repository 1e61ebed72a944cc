' A SOAP client for one RPC-style remote operation that takes an API key, a code and an integer
' flag and returns a response holding a success flag, a message and a card number. The constructor
' reads the endpoint from application settings and turns on default credentials automatically only
' when that endpoint is on localhost with a port of 1024 or higher. Url and UseDefaultCredentials
' shadow the base properties to track whether credentials were set explicitly, so credentials
' turned on automatically are switched off again when Url moves away from localhost. RedeemVoucher
' blocks on Invoke, while RedeemVoucherAsync uses InvokeAsync with a cached callback that wraps
' the outcome in RedeemVoucherCompletedEventArgs and raises RedeemVoucherCompleted.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace fennezaVouchers

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SOAPServiceBinding", [Namespace]:="http://voucherservice.example/api/soap")>  _
    Public Class SOAPServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' This delegate is created on the first asynchronous call and reused for every later one.
        ''' </summary>
        Private RedeemVoucherOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' This is False only when the constructor turned on default credentials for a local URL;
        ''' any assignment through the shadowing UseDefaultCredentials property sets it to True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            MyBase.New
            Me.Url = Global.SoapApis.My.MySettings.Default.PosLink_fennezaVouchers_SOAPServiceService
            ' Example: a port of 8080 on host localhost counts as local, so default credentials
            ' are switched on and the flag stays False.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the flag is True, so later Url changes never touch the
                ' credential setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when the current URL is local, the constructor set
                ' them automatically, and the new URL is not local. A move from localhost:8080 to
                ' a remote host clears them, but a move to localhost:9090 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' MyBase is used so that this automatic reset does not count as an explicit
                    ' setting.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property

        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        Public Event RedeemVoucherCompleted As RedeemVoucherCompletedEventHandler

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://voucherservice.example/api/soap#RedeemVoucher", RequestNamespace:="http://voucherservice.example/api/soap", ResponseNamespace:="http://voucherservice.example/api/soap")>  _
        Public Function RedeemVoucher(ByVal apiKey As String, ByVal code As String, ByVal doRedemption As Integer) As <System.Xml.Serialization.SoapElementAttribute("return")> SOAPServiceResponse
            ' Invoke serialises the three arguments in this order and blocks until the reply
            ' arrives; a SOAP fault is raised as a SoapException. Element 0 holds the return
            ' value.
            Dim results() As Object = Me.Invoke("RedeemVoucher", New Object() {apiKey, code, doRedemption})
            Return CType(results(0),SOAPServiceResponse)
        End Function

        Public Overloads Sub RedeemVoucherAsync(ByVal apiKey As String, ByVal code As String, ByVal doRedemption As Integer)
            Me.RedeemVoucherAsync(apiKey, code, doRedemption, Nothing)
        End Sub

        Public Overloads Sub RedeemVoucherAsync(ByVal apiKey As String, ByVal code As String, ByVal doRedemption As Integer, ByVal userState As Object)
            ' The delegate is created lazily, so all asynchronous calls share one callback
            ' instance.
            If (Me.RedeemVoucherOperationCompleted Is Nothing) Then
                Me.RedeemVoucherOperationCompleted = AddressOf Me.OnRedeemVoucherOperationCompleted
            End If
            Me.InvokeAsync("RedeemVoucher", New Object() {apiKey, code, doRedemption}, Me.RedeemVoucherOperationCompleted, userState)
        End Sub

        Private Sub OnRedeemVoucherOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is dropped, along with any error it
            ' carries.
            If (Not (Me.RedeemVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RedeemVoucherCompleted(Me, New RedeemVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards to the base class, which cancels the pending call started with the same
        ''' userState; its handler then sees Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False before any Uri parsing is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw UriFormatException.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://voucherservice.example/api/soap")>  _
    Public Class SOAPServiceResponse

        Private resultField As Boolean

        Private messageField As String

        Private cardNumberField As String

        ''' <summary>
        ''' The property names are lowercase because, by default, serialisation maps each property
        ''' to an element of the same name in the response.
        ''' </summary>
        Public Property result() As Boolean
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property

        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property

        Public Property cardNumber() As String
            Get
                Return Me.cardNumberField
            End Get
            Set
                Me.cardNumberField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RedeemVoucherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result throws if the redemption call failed or was cancelled; otherwise it
        ''' returns element 0 as a SOAPServiceResponse.
        ''' </summary>
        Public ReadOnly Property Result() As SOAPServiceResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SOAPServiceResponse)
            End Get
        End Property
    End Class

End Namespace
