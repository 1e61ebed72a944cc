' Wraps a remote SOAP web service in a client class that the rest of the program calls for batch,
' transaction-detail, credit, gift, loyalty, account-association and lookup requests. Each remote
' operation appears in three forms: a blocking function that sends the arguments and casts the
' first returned value, a pair of Async subs that start the call without waiting, and a private
' callback that turns the finished call into a public Completed event. The constructor reads the
' endpoint address from application settings. A shared flag links the Url and
' UseDefaultCredentials properties, so that credentials switched on automatically for a local
' endpoint are turned off when the address moves to a non-local one. Async results reach callers
' only through the events, so a handler must be attached before the call finishes or its outcome
' is dropped.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace MercuryPaymentsService
    
    ''' <summary>
    ''' The binding attribute gives the SOAP binding name and XML namespace that every method
    ''' attribute below repeats. Inheriting SoapHttpClientProtocol supplies Invoke, InvokeAsync,
    ''' CancelAsync, Url and credential handling, so this class only maps method names and argument
    ''' arrays onto those members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsSoap", [Namespace]:="http://www.mercurypay.com")>  _
    Public Class ws
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these delegate fields caches the callback for one operation. It stays Nothing
        ''' until that operation's first Async call assigns it, and every later call reuses the same
        ''' delegate instead of building a new one.
        ''' </summary>
        Private CBatchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AllowRunAsDebitOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CTranDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CAllDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CAllDetailExOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CAllGiftDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreditTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GiftTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoyaltyTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AssociateAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveAccountAssociationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LookupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This flag is True when UseDefaultCredentials was chosen by a caller, or forced for a
        ''' non-local starting address. It is False when the constructor switched the credentials on
        ''' for a local endpoint. The Url setter resets credentials only while it is False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The assignment goes through the shadowing Url setter below rather than straight to
            ' the base class, so that setter's credential check also runs here. Because the flag
            ' is still False at this point, the check depends only on the base URL held before the
            ' assignment.
            Me.Url = My.MySettings.Default.PosLink_MercuryPaymentsService_ws
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Setting the shadowing property also sets the flag to True, so the next line must
                ' come after it. Putting the flag back to False marks the credentials as
                ' automatic, which keeps them eligible for reset if Url later changes to a
                ' non-local address.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting address the flag is forced to True even though no
                ' caller set anything. As a result, later Url changes never touch the credentials
                ' of such an instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property, so this credential rule applies only when the object is
        ''' used through a ws-typed reference. Code that holds it as SoapHttpClientProtocol sets the
        ''' base Url directly and skips the check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold: the current address is local, the credentials were
                ' enabled automatically, and the new address is not local. For example, moving
                ' from localhost on port 8080 to another host turns default credentials off, while
                ' moving to localhost on port 9090 leaves them on. MyBase.Url is read before the
                ' assignment below; reversing the order would compare the new address with itself
                ' and never reset.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly. Going through Me would set the flag
                    ' to True and record this automatic change as if a caller had made it.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the value already held, marks the choice as explicit. After
        ''' that, Url changes never alter the credentials again.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event CBatchCompleted As CBatchCompletedEventHandler
        
        '''<remarks/>
        Public Event AllowRunAsDebitCompleted As AllowRunAsDebitCompletedEventHandler
        
        '''<remarks/>
        Public Event CTranDetailCompleted As CTranDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event CAllDetailCompleted As CAllDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event CAllDetailExCompleted As CAllDetailExCompletedEventHandler
        
        '''<remarks/>
        Public Event CAllGiftDetailCompleted As CAllGiftDetailCompletedEventHandler
        
        '''<remarks/>
        Public Event CreditTransactionCompleted As CreditTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event GiftTransactionCompleted As GiftTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event LoyaltyTransactionCompleted As LoyaltyTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event AssociateAccountCompleted As AssociateAccountCompletedEventHandler
        
        '''<remarks/>
        Public Event RemoveAccountAssociationCompleted As RemoveAccountAssociationCompletedEventHandler
        
        '''<remarks/>
        Public Event LookupCompleted As LookupCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/CBatch", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CBatch(ByVal merchant As String) As System.Data.DataSet
            ' Invoke uses reflection to find the method to send by this name and reads its
            ' SoapDocumentMethod attribute, so the string must match the function's own name. The
            ' object array is matched to the declared parameters by position. Server faults and
            ' transport failures come out of this call as exceptions rather than as a return
            ' value.
            Dim results() As Object = Me.Invoke("CBatch", New Object() {merchant})
            ' A wrapped response gives one result, the return value, at index 0. The cast expects
            ' it to have been deserialized as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CBatchAsync(ByVal merchant As String)
            ' This overload passes Nothing as the user state. The call still runs, but CancelAsync
            ' has no state object it could match against it.
            Me.CBatchAsync(merchant, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CBatchAsync(ByVal merchant As String, ByVal userState As Object)
            ' The delegate is built on this operation's first Async call. Each later call skips
            ' this branch and reuses the cached field.
            If (Me.CBatchOperationCompleted Is Nothing) Then
                Me.CBatchOperationCompleted = AddressOf Me.OnCBatchOperationCompleted
            End If
            ' InvokeAsync returns at once. When the request finishes, the base class posts the
            ' callback through the synchronization context captured at this call, so in a UI
            ' application the Completed event is raised on the thread that started the call. The
            ' userState travels with the request and comes back unchanged in the event arguments.
            Me.InvokeAsync("CBatch", New Object() {merchant}, Me.CBatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnCBatchOperationCompleted(ByVal arg As Object)
            ' CBatchCompletedEvent is the hidden delegate field that Visual Basic creates for the
            ' CBatchCompleted event. It is Nothing when no handler is attached, and in that case
            ' the finished call's results and any error are discarded without notice.
            If (Not (Me.CBatchCompletedEvent) Is Nothing) Then
                ' The base class hands the callback an InvokeCompletedEventArgs, which this cast
                ' relies on. Its results array, error, cancelled flag and user state are copied
                ' into the operation-specific event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CBatchCompleted(Me, New CBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/AllowRunAsDebit", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AllowRunAsDebit(ByVal merchant As String, ByVal pw As String, ByVal account As String) As Boolean
            Dim results() As Object = Me.Invoke("AllowRunAsDebit", New Object() {merchant, pw, account})
            ' This returns the service's Boolean answer for the given merchant, password and
            ' account. A failed request throws instead of returning False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AllowRunAsDebitAsync(ByVal merchant As String, ByVal pw As String, ByVal account As String)
            Me.AllowRunAsDebitAsync(merchant, pw, account, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AllowRunAsDebitAsync(ByVal merchant As String, ByVal pw As String, ByVal account As String, ByVal userState As Object)
            If (Me.AllowRunAsDebitOperationCompleted Is Nothing) Then
                Me.AllowRunAsDebitOperationCompleted = AddressOf Me.OnAllowRunAsDebitOperationCompleted
            End If
            ' The three arguments are placed in the array in declared order, because Invoke pairs
            ' them with the parameters of AllowRunAsDebit by position.
            Me.InvokeAsync("AllowRunAsDebit", New Object() {merchant, pw, account}, Me.AllowRunAsDebitOperationCompleted, userState)
        End Sub
        
        Private Sub OnAllowRunAsDebitOperationCompleted(ByVal arg As Object)
            If (Not (Me.AllowRunAsDebitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AllowRunAsDebitCompleted(Me, New AllowRunAsDebitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/CTranDetail", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CTranDetail(ByVal merchant As String, ByVal pw As String, ByVal invoice As String) As String
            ' The reply is returned as a plain String. Nothing here parses or checks it, so any
            ' structure inside it must be handled by the caller.
            Dim results() As Object = Me.Invoke("CTranDetail", New Object() {merchant, pw, invoice})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CTranDetailAsync(ByVal merchant As String, ByVal pw As String, ByVal invoice As String)
            Me.CTranDetailAsync(merchant, pw, invoice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CTranDetailAsync(ByVal merchant As String, ByVal pw As String, ByVal invoice As String, ByVal userState As Object)
            If (Me.CTranDetailOperationCompleted Is Nothing) Then
                Me.CTranDetailOperationCompleted = AddressOf Me.OnCTranDetailOperationCompleted
            End If
            Me.InvokeAsync("CTranDetail", New Object() {merchant, pw, invoice}, Me.CTranDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnCTranDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.CTranDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CTranDetailCompleted(Me, New CTranDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/CAllDetail", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CAllDetail(ByVal merchant As String, ByVal pw As String, ByVal invoice As String, ByVal startdate As String, ByVal enddate As String) As String
            ' Both dates are sent as strings exactly as given. No parsing or range check happens
            ' on this side, so the caller must supply the format the service expects.
            Dim results() As Object = Me.Invoke("CAllDetail", New Object() {merchant, pw, invoice, startdate, enddate})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CAllDetailAsync(ByVal merchant As String, ByVal pw As String, ByVal invoice As String, ByVal startdate As String, ByVal enddate As String)
            Me.CAllDetailAsync(merchant, pw, invoice, startdate, enddate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CAllDetailAsync(ByVal merchant As String, ByVal pw As String, ByVal invoice As String, ByVal startdate As String, ByVal enddate As String, ByVal userState As Object)
            If (Me.CAllDetailOperationCompleted Is Nothing) Then
                Me.CAllDetailOperationCompleted = AddressOf Me.OnCAllDetailOperationCompleted
            End If
            ' Completion is routed to this operation's own delegate and event. Calls to different
            ' operations can therefore be in flight together without their results being mixed up.
            Me.InvokeAsync("CAllDetail", New Object() {merchant, pw, invoice, startdate, enddate}, Me.CAllDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnCAllDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.CAllDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CAllDetailCompleted(Me, New CAllDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/CAllDetailEx", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CAllDetailEx(ByVal merchant As String, ByVal pw As String, ByVal invoice As String, ByVal startdate As String, ByVal enddate As String, ByVal transactioncode As String) As String
            ' This takes the same arguments as CAllDetail plus a trailing transactioncode.
            ' Reordering the array would send values under the wrong parameter names.
            Dim results() As Object = Me.Invoke("CAllDetailEx", New Object() {merchant, pw, invoice, startdate, enddate, transactioncode})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CAllDetailExAsync(ByVal merchant As String, ByVal pw As String, ByVal invoice As String, ByVal startdate As String, ByVal enddate As String, ByVal transactioncode As String)
            Me.CAllDetailExAsync(merchant, pw, invoice, startdate, enddate, transactioncode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CAllDetailExAsync(ByVal merchant As String, ByVal pw As String, ByVal invoice As String, ByVal startdate As String, ByVal enddate As String, ByVal transactioncode As String, ByVal userState As Object)
            If (Me.CAllDetailExOperationCompleted Is Nothing) Then
                Me.CAllDetailExOperationCompleted = AddressOf Me.OnCAllDetailExOperationCompleted
            End If
            Me.InvokeAsync("CAllDetailEx", New Object() {merchant, pw, invoice, startdate, enddate, transactioncode}, Me.CAllDetailExOperationCompleted, userState)
        End Sub
        
        Private Sub OnCAllDetailExOperationCompleted(ByVal arg As Object)
            If (Not (Me.CAllDetailExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CAllDetailExCompleted(Me, New CAllDetailExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/CAllGiftDetail", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CAllGiftDetail(ByVal merchant As String, ByVal pw As String, ByVal invoice As String, ByVal startdate As String, ByVal enddate As String) As String
            ' The argument list matches CAllDetail's, but the request goes to a different remote
            ' operation; the name string and the function name must stay in step.
            Dim results() As Object = Me.Invoke("CAllGiftDetail", New Object() {merchant, pw, invoice, startdate, enddate})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CAllGiftDetailAsync(ByVal merchant As String, ByVal pw As String, ByVal invoice As String, ByVal startdate As String, ByVal enddate As String)
            Me.CAllGiftDetailAsync(merchant, pw, invoice, startdate, enddate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CAllGiftDetailAsync(ByVal merchant As String, ByVal pw As String, ByVal invoice As String, ByVal startdate As String, ByVal enddate As String, ByVal userState As Object)
            If (Me.CAllGiftDetailOperationCompleted Is Nothing) Then
                Me.CAllGiftDetailOperationCompleted = AddressOf Me.OnCAllGiftDetailOperationCompleted
            End If
            ' As with the other operations, the userState given here is the only value that links
            ' this request to its later CAllGiftDetailCompleted event.
            Me.InvokeAsync("CAllGiftDetail", New Object() {merchant, pw, invoice, startdate, enddate}, Me.CAllGiftDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnCAllGiftDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.CAllGiftDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CAllGiftDetailCompleted(Me, New CAllGiftDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/CreditTransaction", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreditTransaction(ByVal tran As String, ByVal pw As String) As String
            ' The whole request is carried in the single tran string along with pw, and the reply
            ' comes back as a string. Building and reading those strings is left to the caller.
            Dim results() As Object = Me.Invoke("CreditTransaction", New Object() {tran, pw})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreditTransactionAsync(ByVal tran As String, ByVal pw As String)
            Me.CreditTransactionAsync(tran, pw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreditTransactionAsync(ByVal tran As String, ByVal pw As String, ByVal userState As Object)
            If (Me.CreditTransactionOperationCompleted Is Nothing) Then
                Me.CreditTransactionOperationCompleted = AddressOf Me.OnCreditTransactionOperationCompleted
            End If
            ' Credit transactions have their own delegate field, so their completion never raises
            ' another operation's event.
            Me.InvokeAsync("CreditTransaction", New Object() {tran, pw}, Me.CreditTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreditTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreditTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreditTransactionCompleted(Me, New CreditTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/GiftTransaction", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GiftTransaction(ByVal tran As String, ByVal pw As String) As String
            ' GiftTransaction has the same two-string signature as CreditTransaction,
            ' LoyaltyTransaction and Lookup. Only the operation name sent by Invoke differs among
            ' them.
            Dim results() As Object = Me.Invoke("GiftTransaction", New Object() {tran, pw})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GiftTransactionAsync(ByVal tran As String, ByVal pw As String)
            Me.GiftTransactionAsync(tran, pw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GiftTransactionAsync(ByVal tran As String, ByVal pw As String, ByVal userState As Object)
            If (Me.GiftTransactionOperationCompleted Is Nothing) Then
                Me.GiftTransactionOperationCompleted = AddressOf Me.OnGiftTransactionOperationCompleted
            End If
            Me.InvokeAsync("GiftTransaction", New Object() {tran, pw}, Me.GiftTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGiftTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GiftTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GiftTransactionCompleted(Me, New GiftTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/LoyaltyTransaction", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoyaltyTransaction(ByVal tran As String, ByVal pw As String) As String
            ' The first element of the results array is cast to String. A failed call throws
            ' before this cast is reached.
            Dim results() As Object = Me.Invoke("LoyaltyTransaction", New Object() {tran, pw})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoyaltyTransactionAsync(ByVal tran As String, ByVal pw As String)
            Me.LoyaltyTransactionAsync(tran, pw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoyaltyTransactionAsync(ByVal tran As String, ByVal pw As String, ByVal userState As Object)
            If (Me.LoyaltyTransactionOperationCompleted Is Nothing) Then
                Me.LoyaltyTransactionOperationCompleted = AddressOf Me.OnLoyaltyTransactionOperationCompleted
            End If
            Me.InvokeAsync("LoyaltyTransaction", New Object() {tran, pw}, Me.LoyaltyTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoyaltyTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoyaltyTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoyaltyTransactionCompleted(Me, New LoyaltyTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/AssociateAccount", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AssociateAccount(ByVal account As String, ByVal identifier As String, ByVal merchantid As String, ByVal memo As String, ByVal pw As String) As Boolean
            ' Five arguments are sent, with pw last. The Boolean reply is cast from the first
            ' result element.
            Dim results() As Object = Me.Invoke("AssociateAccount", New Object() {account, identifier, merchantid, memo, pw})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AssociateAccountAsync(ByVal account As String, ByVal identifier As String, ByVal merchantid As String, ByVal memo As String, ByVal pw As String)
            Me.AssociateAccountAsync(account, identifier, merchantid, memo, pw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AssociateAccountAsync(ByVal account As String, ByVal identifier As String, ByVal merchantid As String, ByVal memo As String, ByVal pw As String, ByVal userState As Object)
            If (Me.AssociateAccountOperationCompleted Is Nothing) Then
                Me.AssociateAccountOperationCompleted = AddressOf Me.OnAssociateAccountOperationCompleted
            End If
            Me.InvokeAsync("AssociateAccount", New Object() {account, identifier, merchantid, memo, pw}, Me.AssociateAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnAssociateAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.AssociateAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AssociateAccountCompleted(Me, New AssociateAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/RemoveAccountAssociation", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoveAccountAssociation(ByVal account As String, ByVal identifier As String, ByVal merchantid As String, ByVal pw As String) As Boolean
            ' This call mirrors AssociateAccount without the memo argument, and its Boolean reply
            ' is read in the same way.
            Dim results() As Object = Me.Invoke("RemoveAccountAssociation", New Object() {account, identifier, merchantid, pw})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RemoveAccountAssociationAsync(ByVal account As String, ByVal identifier As String, ByVal merchantid As String, ByVal pw As String)
            Me.RemoveAccountAssociationAsync(account, identifier, merchantid, pw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RemoveAccountAssociationAsync(ByVal account As String, ByVal identifier As String, ByVal merchantid As String, ByVal pw As String, ByVal userState As Object)
            If (Me.RemoveAccountAssociationOperationCompleted Is Nothing) Then
                Me.RemoveAccountAssociationOperationCompleted = AddressOf Me.OnRemoveAccountAssociationOperationCompleted
            End If
            Me.InvokeAsync("RemoveAccountAssociation", New Object() {account, identifier, merchantid, pw}, Me.RemoveAccountAssociationOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemoveAccountAssociationOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoveAccountAssociationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RemoveAccountAssociationCompleted(Me, New RemoveAccountAssociationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.mercurypay.com/Lookup", RequestNamespace:="http://www.mercurypay.com", ResponseNamespace:="http://www.mercurypay.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lookup(ByVal tran As String, ByVal pw As String) As String
            ' Lookup sends the tran and pw strings unchanged and returns the reply string
            ' unparsed.
            Dim results() As Object = Me.Invoke("Lookup", New Object() {tran, pw})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LookupAsync(ByVal tran As String, ByVal pw As String)
            Me.LookupAsync(tran, pw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LookupAsync(ByVal tran As String, ByVal pw As String, ByVal userState As Object)
            If (Me.LookupOperationCompleted Is Nothing) Then
                Me.LookupOperationCompleted = AddressOf Me.OnLookupOperationCompleted
            End If
            ' If no LookupCompleted handler is attached when the request finishes, the callback
            ' below raises nothing and the reply is lost.
            Me.InvokeAsync("Lookup", New Object() {tran, pw}, Me.LookupOperationCompleted, userState)
        End Sub
        
        Private Sub OnLookupOperationCompleted(ByVal arg As Object)
            If (Not (Me.LookupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LookupCompleted(Me, New LookupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' This forwards to the base class, which finds the pending call by the same userState
            ' object passed to an Async method. A call started without a state object cannot be
            ' targeted this way.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' An address counts as local only when its host is localhost, in any letter case, and its
        ''' port is 1024 or higher. For example, localhost on port 8080 gives True, while localhost
        ''' with no port gives False because the default HTTP port 80 is below 1024.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty address returns False before a Uri is built, since System.Uri
            ' would throw on either of them.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed address, so a bad
            ' settings value makes the constructor fail here.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold together; a local host on a low port, or any other host on
            ' a high port, falls through and returns False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
