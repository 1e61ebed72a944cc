' Wraps one SOAP operation, PushEvents, which sends an XML string and returns the service's string
' reply, either synchronously or through an event-based asynchronous path. The async path runs
' from PushEventsAsync through InvokeAsync to OnPushEventsOperationCompleted. That handler raises
' PushEventsCompleted with a PushEventsCompletedEventArgs, whose Result reads the reply. Url and
' UseDefaultCredentials are shadowed so they can share the useDefaultCredentialsSetExplicitly
' flag. That flag decides whether moving away from a local endpoint switches default credentials
' back off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace LiveStoreAPI
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service2Soap", [Namespace]:="http://com.vigilancepro/schemas/policyenforce/v1.2/ueml-transport")>  _
    Public Class Service2
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first async call and reused by every later one.
        ''' </summary>
        Private PushEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor turned default credentials on by itself for a local
        ''' endpoint. Any caller assignment sets it to true.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' A non-empty setting that isn't an absolute URI makes the Uri constructor in
            ' IsLocalFileSystemWebService throw here.
            Me.Url = Global.SoapApis.My.MySettings.Default.PosLink_LiveStoreAPI_Service2
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' With the flag true for a remote start, the Url setter never resets credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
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
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Marked even when the value is false, so the Url setter then leaves credentials
                ' alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event PushEventsCompleted As PushEventsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://com.vigilancepro/schemas/policyenforce/v1.2/ueml-transport/PushEvents", RequestNamespace:="http://com.vigilancepro/schemas/policyenforce/v1.2/ueml-transport", ResponseNamespace:="http://com.vigilancepro/schemas/policyenforce/v1.2/ueml-transport", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PushEvents(ByVal xmlUemlEvents As String) As String
            ' Invoke returns the response parts, and element 0 holds the operation's return value.
            Dim results() As Object = Me.Invoke("PushEvents", New Object() {xmlUemlEvents})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PushEventsAsync(ByVal xmlUemlEvents As String)
            Me.PushEventsAsync(xmlUemlEvents, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PushEventsAsync(ByVal xmlUemlEvents As String, ByVal userState As Object)
            If (Me.PushEventsOperationCompleted Is Nothing) Then
                Me.PushEventsOperationCompleted = AddressOf Me.OnPushEventsOperationCompleted
            End If
            Me.InvokeAsync("PushEvents", New Object() {xmlUemlEvents}, Me.PushEventsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPushEventsOperationCompleted(ByVal arg As Object)
            ' Reads the event's backing field, so with no handlers attached the completion,
            ' including any error, is dropped.
            If (Not (Me.PushEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PushEventsCompleted(Me, New PushEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The userState should match the one passed to PushEventsAsync, so it identifies which
            ' pending call is cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PushEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly creates these arguments, and results is kept exactly as
        ''' InvokeAsync delivered it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed or was cancelled, so the reply is read only after a
                ' successful completion.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
