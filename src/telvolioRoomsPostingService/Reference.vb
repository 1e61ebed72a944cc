' A SOAP client for a room-posting web service, keyed on a room number and a site id. It can read
' a room's guest details, settle a room, post a described amount or a call to a room, and fetch a
' room's account. Each operation has a blocking method, which calls Invoke and casts the first
' reply element. It also has two Async overloads that start InvokeAsync; their callback wraps the
' outcome in that operation's event-args class and raises the matching Completed event. RoomInfo
' and RoomAccount carry the deserialized replies, and useDefaultCredentialsSetExplicitly links the
' Url and UseDefaultCredentials setters.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace telvolioRoomsPostingService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PMS_WSSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class PMS_WS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these five callback fields stays Nothing until the first async call of its
        ''' operation, which points it at the matching On...OperationCompleted method; later calls
        ''' reuse the same delegate.
        ''' </summary>
        Private GetRoomInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RoomSettlementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PostToRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PostCallToRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRoomAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has chosen the credential mode, or when the endpoint was not local
        ''' at construction. While it is False, switching Url from a local endpoint to a non-local
        ''' one turns default credentials off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint comes from the application settings. For a localhost endpoint on port 1024
        ''' or above, default credentials are switched on but recorded as not chosen, so a later
        ''' move to a remote Url undoes them. Any other endpoint marks the mode as chosen, so Url
        ''' changes never alter credentials.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.PosLink_telvolioRoomsPostingService_PMS_WS
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The setter tests the current base Url before replacing it. Example: the current Url is
        ''' localhost on port 8080, credentials were never set explicitly, and the new Url names
        ''' another host; UseDefaultCredentials then becomes False. It writes the base property
        ''' directly, so the explicit flag stays False.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the current value, sets the explicit flag; from then on the Url
        ''' setter leaves the credential mode alone.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Writing the base property first and then the flag keeps the Url setter from
                ' reversing a value the caller picked.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' The Completed events fire only for calls started through the Async overloads; the
        ''' blocking methods return their result directly and raise nothing.
        ''' </summary>
        Public Event GetRoomInfoCompleted As GetRoomInfoCompletedEventHandler
        
        Public Event RoomSettlementCompleted As RoomSettlementCompletedEventHandler
        
        Public Event PostToRoomCompleted As PostToRoomCompletedEventHandler
        
        Public Event PostCallToRoomCompleted As PostCallToRoomCompletedEventHandler
        
        Public Event GetRoomAccountsCompleted As GetRoomAccountsCompletedEventHandler
        
        ''' <summary>
        ''' The attribute maps the call to a document/literal, wrapped SOAP operation, so the
        ''' parameter names below become the request element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRoomInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoomInfo(ByVal roomNumber As Integer, ByVal siteId As Integer) As RoomInfo
            ' Invoke blocks until the reply arrives, and a SOAP fault or transport failure
            ' surfaces as an exception here rather than as a return value. The results array holds
            ' the return value at index 0.
            Dim results() As Object = Me.Invoke("GetRoomInfo", New Object() {roomNumber, siteId})
            Return CType(results(0),RoomInfo)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so this call cannot be singled out later through
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub GetRoomInfoAsync(ByVal roomNumber As Integer, ByVal siteId As Integer)
            Me.GetRoomInfoAsync(roomNumber, siteId, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels with the call and comes back in the event args, letting a handler
        ''' match replies to requests; it is also the key that CancelAsync uses.
        ''' </summary>
        Public Overloads Sub GetRoomInfoAsync(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal userState As Object)
            If (Me.GetRoomInfoOperationCompleted Is Nothing) Then
                Me.GetRoomInfoOperationCompleted = AddressOf Me.OnGetRoomInfoOperationCompleted
            End If
            ' The argument array must follow the order of the method's parameters, because Invoke
            ' and InvokeAsync bind values to the declared parameters by position.
            Me.InvokeAsync("GetRoomInfo", New Object() {roomNumber, siteId}, Me.GetRoomInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. arg is an InvokeCompletedEventArgs whose Results, Error,
        ''' Cancelled and UserState are copied into the typed args.
        ''' </summary>
        Private Sub OnGetRoomInfoOperationCompleted(ByVal arg As Object)
            ' GetRoomInfoCompletedEvent is the backing delegate of the event, so with no handler
            ' attached the reply is dropped silently.
            If (Not (Me.GetRoomInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRoomInfoCompleted(Me, New GetRoomInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Settles the room by sending an amount and a long media number along with the room and
        ''' site; the reply is again a RoomInfo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RoomSettlement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RoomSettlement(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal value As Decimal, ByVal mediaNumber As Long) As RoomInfo
            ' The Decimal and Long values are serialized in the order given, which matches the
            ' parameter list of RoomSettlement.
            Dim results() As Object = Me.Invoke("RoomSettlement", New Object() {roomNumber, siteId, value, mediaNumber})
            Return CType(results(0),RoomInfo)
        End Function
        
        Public Overloads Sub RoomSettlementAsync(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal value As Decimal, ByVal mediaNumber As Long)
            Me.RoomSettlementAsync(roomNumber, siteId, value, mediaNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-callback pattern as GetRoomInfoAsync; only the operation name, the argument
        ''' array and the event differ.
        ''' </summary>
        Public Overloads Sub RoomSettlementAsync(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal value As Decimal, ByVal mediaNumber As Long, ByVal userState As Object)
            If (Me.RoomSettlementOperationCompleted Is Nothing) Then
                Me.RoomSettlementOperationCompleted = AddressOf Me.OnRoomSettlementOperationCompleted
            End If
            Me.InvokeAsync("RoomSettlement", New Object() {roomNumber, siteId, value, mediaNumber}, Me.RoomSettlementOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RoomSettlementCompleted only when a handler is attached; failures and
        ''' cancellation reach the handler through the args rather than as an exception here.
        ''' </summary>
        Private Sub OnRoomSettlementOperationCompleted(ByVal arg As Object)
            If (Not (Me.RoomSettlementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RoomSettlementCompleted(Me, New RoomSettlementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' PostToRoom and PostCallToRoom take identical parameters and both return RoomInfo; only
        ''' the SOAP action and operation name tell them apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PostToRoom", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PostToRoom(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal description As String, ByVal value As Decimal) As RoomInfo
            ' description is passed through unchanged; a Nothing description is sent as the
            ' serializer writes a null string, and nothing is checked on the client side.
            Dim results() As Object = Me.Invoke("PostToRoom", New Object() {roomNumber, siteId, description, value})
            Return CType(results(0),RoomInfo)
        End Function
        
        Public Overloads Sub PostToRoomAsync(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal description As String, ByVal value As Decimal)
            Me.PostToRoomAsync(roomNumber, siteId, description, value, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed to InvokeAsync unchanged and comes back in
        ''' PostToRoomCompletedEventArgs.UserState.
        ''' </summary>
        Public Overloads Sub PostToRoomAsync(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal description As String, ByVal value As Decimal, ByVal userState As Object)
            If (Me.PostToRoomOperationCompleted Is Nothing) Then
                Me.PostToRoomOperationCompleted = AddressOf Me.OnPostToRoomOperationCompleted
            End If
            Me.InvokeAsync("PostToRoom", New Object() {roomNumber, siteId, description, value}, Me.PostToRoomOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion data into PostToRoomCompletedEventArgs, whose Result
        ''' throws if the call failed or was cancelled.
        ''' </summary>
        Private Sub OnPostToRoomOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostToRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PostToRoomCompleted(Me, New PostToRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Posts a call charge to the room, with the same argument order as PostToRoom: room, site,
        ''' description, value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PostCallToRoom", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PostCallToRoom(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal description As String, ByVal value As Decimal) As RoomInfo
            Dim results() As Object = Me.Invoke("PostCallToRoom", New Object() {roomNumber, siteId, description, value})
            Return CType(results(0),RoomInfo)
        End Function
        
        Public Overloads Sub PostCallToRoomAsync(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal description As String, ByVal value As Decimal)
            Me.PostCallToRoomAsync(roomNumber, siteId, description, value, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created once per client instance and shared by every PostCallToRoom
        ''' async call on it.
        ''' </summary>
        Public Overloads Sub PostCallToRoomAsync(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal description As String, ByVal value As Decimal, ByVal userState As Object)
            If (Me.PostCallToRoomOperationCompleted Is Nothing) Then
                Me.PostCallToRoomOperationCompleted = AddressOf Me.OnPostCallToRoomOperationCompleted
            End If
            Me.InvokeAsync("PostCallToRoom", New Object() {roomNumber, siteId, description, value}, Me.PostCallToRoomOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised on the thread or synchronization context that InvokeAsync captured when the call
        ''' was started.
        ''' </summary>
        Private Sub OnPostCallToRoomOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostCallToRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PostCallToRoomCompleted(Me, New PostCallToRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation that returns a RoomAccount, which adds the transaction list to the
        ''' guest name, balance and error fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRoomAccounts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoomAccounts(ByVal roomNumber As Integer, ByVal siteId As Integer) As RoomAccount
            Dim results() As Object = Me.Invoke("GetRoomAccounts", New Object() {roomNumber, siteId})
            ' The cast fails with an InvalidCastException if the first reply element is not a
            ' RoomAccount.
            Return CType(results(0),RoomAccount)
        End Function
        
        Public Overloads Sub GetRoomAccountsAsync(ByVal roomNumber As Integer, ByVal siteId As Integer)
            Me.GetRoomAccountsAsync(roomNumber, siteId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other Async overloads, routed to
        ''' OnGetRoomAccountsOperationCompleted.
        ''' </summary>
        Public Overloads Sub GetRoomAccountsAsync(ByVal roomNumber As Integer, ByVal siteId As Integer, ByVal userState As Object)
            If (Me.GetRoomAccountsOperationCompleted Is Nothing) Then
                Me.GetRoomAccountsOperationCompleted = AddressOf Me.OnGetRoomAccountsOperationCompleted
            End If
            Me.InvokeAsync("GetRoomAccounts", New Object() {roomNumber, siteId}, Me.GetRoomAccountsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the reply to GetRoomAccountsCompleted listeners; nothing happens without a
        ''' subscriber.
        ''' </summary>
        Private Sub OnGetRoomAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRoomAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRoomAccountsCompleted(Me, New GetRoomAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call started with this userState. Its Completed event still
        ''' fires with Cancelled set, and reading Result then throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or empty gives False before the Uri is built, so an unset Url never reaches
            ' the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes this constructor throw, and the exception
            ' propagates out of the Url setter or the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' XML-serializable reply type returned by all four RoomInfo operations. A caller should check
    ''' ErrorCode and ErrorDescription before trusting GuestName and Balance, which are simply
    ''' whatever the service sent.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RoomInfo
        
        Private errorCodeField As ErrorCode
        
        Private errorDescriptionField As String
        
        Private guestNameField As String
        
        Private balanceField As Decimal
        
        ''' <summary>
        ''' Holds the service's status code, deserialized from the reply element of the same name.
        ''' </summary>
        Public Property ErrorCode() As ErrorCode
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        Public Property ErrorDescription() As String
            Get
                Return Me.errorDescriptionField
            End Get
            Set
                Me.errorDescriptionField = value
            End Set
        End Property
        
        Public Property GuestName() As String
            Get
                Return Me.guestNameField
            End Get
            Set
                Me.guestNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps the amount exact; if the element is missing it stays 0.
        ''' </summary>
        Public Property Balance() As Decimal
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply type for GetRoomAccounts. It has the same status and guest fields as RoomInfo, plus
    ''' Transactions, a string array that the serializer fills from the reply's list element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class RoomAccount
        
        Private errorCodeField As ErrorCode
        
        Private errorDescriptionField As String
        
        Private guestNameField As String
        
        Private transactionsField() As String
        
        Private balanceField As Decimal
        
        Public Property ErrorCode() As ErrorCode
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        Public Property ErrorDescription() As String
            Get
                Return Me.errorDescriptionField
            End Get
            Set
                Me.errorDescriptionField = value
            End Set
        End Property
        
        Public Property GuestName() As String
            Get
                Return Me.guestNameField
            End Get
            Set
                Me.guestNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, so changes made through it are visible to
        ''' every holder of this object.
        ''' </summary>
        Public Property Transactions() As String()
            Get
                Return Me.transactionsField
            End Get
            Set
                Me.transactionsField = value
            End Set
        End Property
        
        Public Property Balance() As Decimal
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Typed completion data for GetRoomInfoAsync; it keeps the raw results array and exposes only
    ''' its first element through Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRoomInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only the client's completion callbacks build these args; the base class
        ''' stores the exception, the cancelled flag and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RoomInfo
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException when the call was
                ' cancelled, and a TargetInvocationException wrapping Error when it failed, so the
                ' cast below runs only on success.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RoomInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as GetRoomInfoCompletedEventArgs, for RoomSettlementAsync replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RoomSettlementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RoomInfo
            Get
                ' Result must only be read after checking Error and Cancelled, or be wrapped in a
                ' handler that expects the throw.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RoomInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for PostToRoomAsync; Result yields the RoomInfo the service returned after
    ''' posting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PostToRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RoomInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RoomInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for PostCallToRoomAsync, with the same failure and cancellation behavior as
    ''' the other args classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PostCallToRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RoomInfo
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RoomInfo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for GetRoomAccountsAsync; it differs from the others only in casting element
    ''' 0 to RoomAccount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRoomAccountsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RoomAccount
            Get
                ' As in the other args classes, a failed or cancelled call throws here instead of
                ' returning Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RoomAccount)
            End Get
        End Property
    End Class
End Namespace
