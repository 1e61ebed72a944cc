' Client proxy for a SOAP voucher service. It sends Voucher or VoucherTest requests carrying a
' voucher code, amount, redeem flag, store, till and clerk, and reads back a cVoucherResult. Each
' operation can be called synchronously, or through an Async overload that returns at once and
' later raises a Completed event with a typed event-args object. The constructor takes the
' endpoint address from application settings. The Url and UseDefaultCredentials properties share a
' private flag, so default credentials switched on for a localhost endpoint are dropped again when
' the address moves elsewhere, unless the caller set them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PassBookWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="purchaseSoap", [Namespace]:="http://fennenia.net/")>  _
    Public Class purchase
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback handed to InvokeAsync; it is created on the first async Voucher call and reused
        ''' after that.
        ''' </summary>
        Private VoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VoucherTestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once credentials have been chosen by the caller or left alone for a non-local
        ''' endpoint; while it is False, the Url setter may switch default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through Me runs the shadowed Url setter, but MyBase.Url is still unset at
            ' this point, so the credential check in the setter does nothing.
            Me.Url = My.MySettings.Default.PosLink_PassBookWebService_purchase
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which sets the flag to True; the next
                ' line must come after it to mark the choice as automatic again.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the credential setting counts as final, so later Url
                ' changes never touch it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Compares the old address in MyBase.Url against the new value. For example,
                ' moving from localhost on port 8080 to a remote host while the flag is False
                ' turns default credentials off. If the caller had set UseDefaultCredentials, it
                ' is left as is.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written through MyBase so the flag stays False and later address changes
                    ' keep the same rule.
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
                ' Any assignment, even repeating the current value, marks the choice as explicit
                ' and stops the Url setter from overriding it.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event VoucherCompleted As VoucherCompletedEventHandler
        
        Public Event VoucherTestCompleted As VoucherTestCompletedEventHandler
        
        ''' <summary>
        ''' The first parameter is serialized as the element "voucher"; parameters are wrapped in
        ''' one request element in the order of the array passed to Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fennenia.net/Voucher", RequestNamespace:="http://fennenia.net/", ResponseNamespace:="http://fennenia.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Voucher(<System.Xml.Serialization.XmlElementAttribute("voucher")> ByVal voucher1 As String, ByVal amount As Double, ByVal redeem As Boolean, ByVal storeId As String, ByVal tillNumber As Integer, ByVal clerkId As Long) As cVoucherResult
            ' Invoke blocks until the reply arrives and throws SoapException or WebException on
            ' failure; the array order must match the service's parameter order.
            Dim results() As Object = Me.Invoke("Voucher", New Object() {voucher1, amount, redeem, storeId, tillNumber, clerkId})
            Return CType(results(0),cVoucherResult)
        End Function
        
        Public Overloads Sub VoucherAsync(ByVal voucher1 As String, ByVal amount As Double, ByVal redeem As Boolean, ByVal storeId As String, ByVal tillNumber As Integer, ByVal clerkId As Long)
            Me.VoucherAsync(voucher1, amount, redeem, storeId, tillNumber, clerkId, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this call to CancelAsync and comes back in the event args; the
        ''' overload without it passes Nothing.
        ''' </summary>
        Public Overloads Sub VoucherAsync(ByVal voucher1 As String, ByVal amount As Double, ByVal redeem As Boolean, ByVal storeId As String, ByVal tillNumber As Integer, ByVal clerkId As Long, ByVal userState As Object)
            If (Me.VoucherOperationCompleted Is Nothing) Then
                Me.VoucherOperationCompleted = AddressOf Me.OnVoucherOperationCompleted
            End If
            ' SoapHttpClientProtocol posts the callback through the synchronization context
            ' captured when this call starts, so a UI caller receives the event on its own thread.
            Me.InvokeAsync("Voucher", New Object() {voucher1, amount, redeem, storeId, tillNumber, clerkId}, Me.VoucherOperationCompleted, userState)
        End Sub
        
        Private Sub OnVoucherOperationCompleted(ByVal arg As Object)
            ' VoucherCompletedEvent is the backing delegate of the event; with no handlers
            ' attached, the result is dropped without building event args.
            If (Not (Me.VoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VoucherCompleted(Me, New VoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same message shape and result type as Voucher, sent under its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fennenia.net/VoucherTest", RequestNamespace:="http://fennenia.net/", ResponseNamespace:="http://fennenia.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VoucherTest(ByVal voucher As String, ByVal amount As Double, ByVal redeem As Boolean, ByVal storeId As String, ByVal tillNumber As Integer, ByVal clerkId As Long) As cVoucherResult
            Dim results() As Object = Me.Invoke("VoucherTest", New Object() {voucher, amount, redeem, storeId, tillNumber, clerkId})
            Return CType(results(0),cVoucherResult)
        End Function
        
        Public Overloads Sub VoucherTestAsync(ByVal voucher As String, ByVal amount As Double, ByVal redeem As Boolean, ByVal storeId As String, ByVal tillNumber As Integer, ByVal clerkId As Long)
            Me.VoucherTestAsync(voucher, amount, redeem, storeId, tillNumber, clerkId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses a separate callback field so Voucher and VoucherTest completions raise their own
        ''' events.
        ''' </summary>
        Public Overloads Sub VoucherTestAsync(ByVal voucher As String, ByVal amount As Double, ByVal redeem As Boolean, ByVal storeId As String, ByVal tillNumber As Integer, ByVal clerkId As Long, ByVal userState As Object)
            If (Me.VoucherTestOperationCompleted Is Nothing) Then
                Me.VoucherTestOperationCompleted = AddressOf Me.OnVoucherTestOperationCompleted
            End If
            Me.InvokeAsync("VoucherTest", New Object() {voucher, amount, redeem, storeId, tillNumber, clerkId}, Me.VoucherTestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors OnVoucherOperationCompleted for the VoucherTest event.
        ''' </summary>
        Private Sub OnVoucherTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.VoucherTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VoucherTestCompleted(Me, New VoucherTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending call that was started with the same userState object; its handler
        ''' then sees Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed address, so a bad
            ' settings value fails here.
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fennenia.net/")>  _
    Public Class cVoucherResult
        
        Private m_bErrorField As Boolean
        
        Private m_szErrorTextField As String
        
        Private m_iTypeField As Integer
        
        Private m_lOffsetField As Long
        
        Private m_dValueField As Double
        
        ''' <summary>
        ''' Error flag from the reply; the reply text for it is in m_szErrorText.
        ''' </summary>
        Public Property m_bError() As Boolean
            Get
                Return Me.m_bErrorField
            End Get
            Set
                Me.m_bErrorField = value
            End Set
        End Property
        
        Public Property m_szErrorText() As String
            Get
                Return Me.m_szErrorTextField
            End Get
            Set
                Me.m_szErrorTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer value copied as sent, with no range check on this side.
        ''' </summary>
        Public Property m_iType() As Integer
            Get
                Return Me.m_iTypeField
            End Get
            Set
                Me.m_iTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as Long, so it takes the full 64-bit range of the reply element.
        ''' </summary>
        Public Property m_lOffset() As Long
            Get
                Return Me.m_lOffsetField
            End Get
            Set
                Me.m_lOffsetField = value
            End Set
        End Property
        
        Public Property m_dValue() As Double
            Get
                Return Me.m_dValueField
            End Get
            Set
                Me.m_dValueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for VoucherAsync; reading Result throws if the call failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VoucherCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cVoucherResult
            Get
                Me.RaiseExceptionIfNecessary
                ' results(0) is read only after RaiseExceptionIfNecessary has passed, so a failed
                ' reply is never cast.
                Return CType(Me.results(0),cVoucherResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for VoucherTestAsync, with the same reading rules as
    ''' VoucherCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VoucherTestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As cVoucherResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if the reply held no result element.
                Return CType(Me.results(0),cVoucherResult)
            End Get
        End Property
    End Class
    
End Namespace
