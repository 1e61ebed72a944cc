' Acts as a typed client for a SOAP payment web service, built on SoapHttpClientProtocol. Each
' remote operation has a blocking method that calls Invoke and casts the first result, and a pair
' of Async overloads that call InvokeAsync with a completion callback created once per operation
' and then reused. When an asynchronous call ends, the matching private completion handler wraps
' the InvokeCompletedEventArgs in an operation-specific args object and raises the public
' Completed event, but only if a handler is attached. The constructor reads the endpoint from
' application settings, and the shadowing Url and UseDefaultCredentials properties share one flag,
' so default credentials switched on automatically for a localhost service are turned off again
' when the URL moves elsewhere, unless the caller set them. PaymentResponse and
' BulkCloudPaymentsResponse are XML-serializable containers for the string fields the service
' returns.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SagePayAPI
    
    ''' <summary>
    ''' The binding name and namespace must match the service description, because
    ''' SoapHttpClientProtocol builds each request envelope from them and from each method's
    ''' SoapDocumentMethodAttribute; DebuggerStepThrough makes the debugger step over the code of
    ''' this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PaymentSoap", [Namespace]:="https://ws.payrouter.net/")>  _
    Public Class Payment
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these six callback fields stays Nothing until the first Async call for its
        ''' operation, then holds the one delegate that every later call of that operation passes to
        ''' InvokeAsync.
        ''' </summary>
        Private AddPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatePaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeletePaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PaymentStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SplitPaymentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BulkCloudPaymentsStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials, or when the constructor's URL
        ''' was not a local service; false only while default credentials were switched on
        ''' automatically for a localhost endpoint, which is the only state in which the Url setter
        ''' may undo them.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The assignment goes through the shadowing Url setter rather than MyBase.Url, so the
            ' setter's local-service check also runs for this first value.
            Me.Url = My.MySettings.Default.PosLink_SagePayAPI_Payment
            ' A localhost endpoint on port 1024 or higher gets default credentials automatically;
            ' any other endpoint leaves the base class setting alone.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must follow the line above, because the shadowing UseDefaultCredentials
                ' setter has just set the flag to true; resetting it records that the credentials
                ' were chosen automatically and not by the caller.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote or empty URL the credentials count as explicitly decided, so a
                ' later Url change never alters them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than Overrides, so this logic runs only when the property is reached
        ''' through a Payment reference; code holding the object as a SoapHttpClientProtocol uses
        ''' the base property and skips the credential check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when all three conditions hold: the old URL
                ' is local, the credentials were set automatically, and the new URL is not local.
                ' Example: moving from localhost port 8080 to a remote host clears them; moving to
                ' localhost port 9000 keeps them; after any caller assignment of
                ' UseDefaultCredentials nothing changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the flag stays false; assigning
                    ' Me.UseDefaultCredentials would mark the choice as the caller's.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check has to see the old
                ' value in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property for the same reason as Url, so the flag is maintained only for
        ''' assignments made through a Payment reference.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts as the caller's decision, even one that repeats the
                ' current value, and after it the Url setter never changes credentials again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event AddPaymentCompleted As AddPaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdatePaymentCompleted As UpdatePaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event DeletePaymentCompleted As DeletePaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event PaymentStatusCompleted As PaymentStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event SplitPaymentCompleted As SplitPaymentCompletedEventHandler
        
        '''<remarks/>
        Public Event BulkCloudPaymentsStatusCompleted As BulkCloudPaymentsStatusCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ws.payrouter.net/AddPayment", RequestNamespace:="https://ws.payrouter.net/", ResponseNamespace:="https://ws.payrouter.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPayment(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal posReference As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String) As PaymentResponse
            ' Invoke serializes this array in order as the child elements of the wrapped request,
            ' so its order must match the parameter list; SOAP faults and transport failures come
            ' back as exceptions from Invoke, not as a return value.
            Dim results() As Object = Me.Invoke("AddPayment", New Object() {prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, posReference, operatorId, departmentId, deviceId, receiptData})
            Return CType(results(0),PaymentResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddPaymentAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal posReference As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String)
            ' With this overload the completion event reports Nothing as its UserState, so callers
            ' running several AddPayment calls at once cannot tell the results apart by state.
            Me.AddPaymentAsync(prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, posReference, operatorId, departmentId, deviceId, receiptData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddPaymentAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal posReference As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String, ByVal userState As Object)
            ' The delegate is bound on first use and then shared by every AddPayment call; the
            ' userState passed alongside it is what distinguishes one call from another.
            If (Me.AddPaymentOperationCompleted Is Nothing) Then
                Me.AddPaymentOperationCompleted = AddressOf Me.OnAddPaymentOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call ends, the callback receives an
            ' InvokeCompletedEventArgs carrying results, error, cancellation flag and userState,
            ' and on a thread with a synchronization context, such as a Windows Forms UI thread,
            ' it is posted back to that context.
            Me.InvokeAsync("AddPayment", New Object() {prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, posReference, operatorId, departmentId, deviceId, receiptData}, Me.AddPaymentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a call started by AddPaymentAsync finishes, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnAddPaymentOperationCompleted(ByVal arg As Object)
            ' AddPaymentCompletedEvent is the backing delegate Visual Basic creates for the event;
            ' with no handler attached, the outcome of the call, including any error, is never
            ' observed.
            If (Not (Me.AddPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array, error, cancellation flag and userState are passed on
                ' unchanged; turning the array into a typed result is left to
                ' AddPaymentCompletedEventArgs.
                RaiseEvent AddPaymentCompleted(Me, New AddPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ws.payrouter.net/UpdatePayment", RequestNamespace:="https://ws.payrouter.net/", ResponseNamespace:="https://ws.payrouter.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePayment(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String, ByVal paymentReference As String) As PaymentResponse
            ' The argument list differs from AddPayment: there is no posReference, and
            ' paymentReference comes last, so the element order sent depends on this array.
            Dim results() As Object = Me.Invoke("UpdatePayment", New Object() {prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, operatorId, departmentId, deviceId, receiptData, paymentReference})
            Return CType(results(0),PaymentResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdatePaymentAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String, ByVal paymentReference As String)
            ' Passes Nothing as userState, with the same consequence for telling concurrent calls
            ' apart as the AddPayment overload.
            Me.UpdatePaymentAsync(prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, operatorId, departmentId, deviceId, receiptData, paymentReference, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdatePaymentAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String, ByVal paymentReference As String, ByVal userState As Object)
            If (Me.UpdatePaymentOperationCompleted Is Nothing) Then
                Me.UpdatePaymentOperationCompleted = AddressOf Me.OnUpdatePaymentOperationCompleted
            End If
            ' This array must stay in the same order as the one in the blocking UpdatePayment;
            ' change both together or the two paths send different requests.
            Me.InvokeAsync("UpdatePayment", New Object() {prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, operatorId, departmentId, deviceId, receiptData, paymentReference}, Me.UpdatePaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdatePaymentOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached, as in the AddPayment
            ' completion.
            If (Not (Me.UpdatePaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdatePaymentCompleted(Me, New UpdatePaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ws.payrouter.net/DeletePayment", RequestNamespace:="https://ws.payrouter.net/", ResponseNamespace:="https://ws.payrouter.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePayment(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal paymentReference As String) As PaymentResponse
            ' Sends only the three credential fields, the date and time strings and
            ' paymentReference; every value travels as text, so formatting dates, times and
            ' amounts is the caller's job.
            Dim results() As Object = Me.Invoke("DeletePayment", New Object() {prMerchantId, prClientId, prPassword, transactionDate, transactionTime, paymentReference})
            Return CType(results(0),PaymentResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeletePaymentAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal paymentReference As String)
            ' Passes Nothing as userState, so the completion event cannot identify this particular
            ' call.
            Me.DeletePaymentAsync(prMerchantId, prClientId, prPassword, transactionDate, transactionTime, paymentReference, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeletePaymentAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal paymentReference As String, ByVal userState As Object)
            If (Me.DeletePaymentOperationCompleted Is Nothing) Then
                Me.DeletePaymentOperationCompleted = AddressOf Me.OnDeletePaymentOperationCompleted
            End If
            ' The argument order matches the blocking DeletePayment and must be kept in step with
            ' it.
            Me.InvokeAsync("DeletePayment", New Object() {prMerchantId, prClientId, prPassword, transactionDate, transactionTime, paymentReference}, Me.DeletePaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeletePaymentOperationCompleted(ByVal arg As Object)
            ' Without an attached handler the completed call is ignored.
            If (Not (Me.DeletePaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeletePaymentCompleted(Me, New DeletePaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ws.payrouter.net/PaymentStatus", RequestNamespace:="https://ws.payrouter.net/", ResponseNamespace:="https://ws.payrouter.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentStatus(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal paymentReference As String) As CheckPaymentStatusResponse
            ' This is the one operation that returns CheckPaymentStatusResponse instead of
            ' PaymentResponse, and the cast on the next line has to name that same type.
            Dim results() As Object = Me.Invoke("PaymentStatus", New Object() {prMerchantId, prClientId, prPassword, paymentReference})
            Return CType(results(0),CheckPaymentStatusResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentStatusAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal paymentReference As String)
            ' The overload without userState passes Nothing, so concurrent status checks report
            ' identical UserState values.
            Me.PaymentStatusAsync(prMerchantId, prClientId, prPassword, paymentReference, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentStatusAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal paymentReference As String, ByVal userState As Object)
            If (Me.PaymentStatusOperationCompleted Is Nothing) Then
                Me.PaymentStatusOperationCompleted = AddressOf Me.OnPaymentStatusOperationCompleted
            End If
            ' Only the credentials and paymentReference are sent, in the same order as the
            ' blocking PaymentStatus.
            Me.InvokeAsync("PaymentStatus", New Object() {prMerchantId, prClientId, prPassword, paymentReference}, Me.PaymentStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentStatusOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the status result is discarded.
            If (Not (Me.PaymentStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PaymentStatusCompleted(Me, New PaymentStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ws.payrouter.net/SplitPayment", RequestNamespace:="https://ws.payrouter.net/", ResponseNamespace:="https://ws.payrouter.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SplitPayment(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String, ByVal paymentReference As String) As PaymentResponse
            ' The arguments are identical in number and order to UpdatePayment; only the operation
            ' name and SOAP action differ, so calling the wrong one sends the same data to a
            ' different operation.
            Dim results() As Object = Me.Invoke("SplitPayment", New Object() {prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, operatorId, departmentId, deviceId, receiptData, paymentReference})
            Return CType(results(0),PaymentResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SplitPaymentAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String, ByVal paymentReference As String)
            ' Passes Nothing as userState, with the same effect on identifying results as the
            ' other single-call overloads.
            Me.SplitPaymentAsync(prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, operatorId, departmentId, deviceId, receiptData, paymentReference, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SplitPaymentAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String, ByVal paymentReference As String, ByVal userState As Object)
            If (Me.SplitPaymentOperationCompleted Is Nothing) Then
                Me.SplitPaymentOperationCompleted = AddressOf Me.OnSplitPaymentOperationCompleted
            End If
            ' Keep this array in step with the blocking SplitPayment.
            Me.InvokeAsync("SplitPayment", New Object() {prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, operatorId, departmentId, deviceId, receiptData, paymentReference}, Me.SplitPaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnSplitPaymentOperationCompleted(ByVal arg As Object)
            ' The split result reaches the caller only through an attached handler.
            If (Not (Me.SplitPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SplitPaymentCompleted(Me, New SplitPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ws.payrouter.net/BulkCloudPaymentsStatus", RequestNamespace:="https://ws.payrouter.net/", ResponseNamespace:="https://ws.payrouter.net/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BulkCloudPaymentsStatus(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal ownerClientId As String, ByVal startTime As String, ByVal endTime As String, ByVal paymentStatusBitmap As String, ByVal reportFieldsBitmap As String) As BulkCloudPaymentsResponse
            ' This is the one operation that returns BulkCloudPaymentsResponse. The time range and
            ' the two bitmap arguments are passed through as the given strings, with no local
            ' parsing.
            Dim results() As Object = Me.Invoke("BulkCloudPaymentsStatus", New Object() {prMerchantId, prClientId, prPassword, ownerClientId, startTime, endTime, paymentStatusBitmap, reportFieldsBitmap})
            Return CType(results(0),BulkCloudPaymentsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub BulkCloudPaymentsStatusAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal ownerClientId As String, ByVal startTime As String, ByVal endTime As String, ByVal paymentStatusBitmap As String, ByVal reportFieldsBitmap As String)
            ' Passes Nothing as userState, so overlapping bulk queries cannot be told apart in the
            ' completion event.
            Me.BulkCloudPaymentsStatusAsync(prMerchantId, prClientId, prPassword, ownerClientId, startTime, endTime, paymentStatusBitmap, reportFieldsBitmap, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub BulkCloudPaymentsStatusAsync(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal ownerClientId As String, ByVal startTime As String, ByVal endTime As String, ByVal paymentStatusBitmap As String, ByVal reportFieldsBitmap As String, ByVal userState As Object)
            If (Me.BulkCloudPaymentsStatusOperationCompleted Is Nothing) Then
                Me.BulkCloudPaymentsStatusOperationCompleted = AddressOf Me.OnBulkCloudPaymentsStatusOperationCompleted
            End If
            ' The eight arguments follow the same order as the blocking BulkCloudPaymentsStatus.
            Me.InvokeAsync("BulkCloudPaymentsStatus", New Object() {prMerchantId, prClientId, prPassword, ownerClientId, startTime, endTime, paymentStatusBitmap, reportFieldsBitmap}, Me.BulkCloudPaymentsStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnBulkCloudPaymentsStatusOperationCompleted(ByVal arg As Object)
            ' No handler means the bulk result is dropped.
            If (Not (Me.BulkCloudPaymentsStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BulkCloudPaymentsStatusCompleted(Me, New BulkCloudPaymentsStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows the base method only to expose it and forwards unchanged; cancellation is
            ' matched against the userState given to an Async call, so calls started without one
            ' cannot be picked out individually.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Input that is Nothing counts as not local, and is kept away from the Uri constructor
            ' below.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed URL, so
            ' such a value makes the constructor or the Url setter throw.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' When the URL gives no port, Uri reports the scheme default, 80 for http or 443 for
            ' https, so such an address is never treated as local.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ws.payrouter.net/")>  _
    Public Class PaymentResponse
        
        ''' <summary>
        ''' XmlSerializer fills this class through its public properties by matching element names
        ''' in the XmlType namespace, so renaming a property changes which element it reads; every
        ''' value arrives as a string, and any numeric meaning is for the caller to parse.
        ''' </summary>
        Private responseCodeField As String
        
        Private messageField As String
        
        Private errorNumberField As String
        
        Private paymentReferenceField As String
        
        '''<remarks/>
        Public Property ResponseCode() As String
            Get
                Return Me.responseCodeField
            End Get
            Set
                Me.responseCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorNumber() As String
            Get
                Return Me.errorNumberField
            End Get
            Set
                Me.errorNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PaymentReference() As String
            Get
                Return Me.paymentReferenceField
            End Get
            Set
                Me.paymentReferenceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ws.payrouter.net/")>  _
    Public Class BulkCloudPaymentsResponse
        
        ''' <summary>
        ''' Shares ResponseCode, Message and ErrorNumber with PaymentResponse but has no common base
        ''' type, so code handling both responses must read each class's properties separately.
        ''' </summary>
        Private responseCodeField As String
        
        Private messageField As String
        
        Private errorNumberField As String
        
        ''' <summary>
        ''' RecordCount is held as text and must be parsed before arithmetic; if the response has no
        ''' such element, the property keeps its default of Nothing.
        ''' </summary>
        Private recordCountField As String
        
        ''' <summary>
        ''' CloudPaymentData is kept as a single string, and this class does not parse any structure
        ''' inside it.
        ''' </summary>
        Private cloudPaymentDataField As String
        
        '''<remarks/>
        Public Property ResponseCode() As String
            Get
                Return Me.responseCodeField
            End Get
            Set
                Me.responseCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorNumber() As String
            Get
                Return Me.errorNumberField
            End Get
            Set
                Me.errorNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecordCount() As String
            Get
                Return Me.recordCountField
            End Get
            Set
                Me.recordCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CloudPaymentData() As String
            Get
                Return Me.cloudPaymentDataField
            End Get
            Set
                Me.cloudPaymentDataField = value
            End Set
        End Property
    End Class
    
End Namespace
