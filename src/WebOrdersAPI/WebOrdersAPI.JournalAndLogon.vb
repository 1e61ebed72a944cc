' Exposes three operations of a SOAP web service as client methods: populating a journal for a
' location and date, a service test for a terminal, and a logon with company, user, password and
' application identifier. Each operation has a blocking form that passes its arguments, in
' declared order, to Invoke and casts the first returned element. Its Async forms hand the same
' array to InvokeAsync along with a completion delegate that is built once and then cached. For
' the journal and service-test calls, a private callback unpacks the completion arguments and
' raises a completion event only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebOrdersAPI
    
    Partial Public Class WebOrdersAPI
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Event AddDeliveryLocationCompleted As AddDeliveryLocationCompletedEventHandler
        
        Public Event AddOrderCompleted As AddOrderCompletedEventHandler
        
        Public Event AddOrderV1Completed As AddOrderV1CompletedEventHandler
        
        Public Event SetLocationStatusCompleted As SetLocationStatusCompletedEventHandler
        
        Public Event AddOrderV2Completed As AddOrderV2CompletedEventHandler
        
        Public Event CancelOrderCompleted As CancelOrderCompletedEventHandler
        
        Public Event AddOrderV3Completed As AddOrderV3CompletedEventHandler
        
        Public Event ListVouchersCompleted As ListVouchersCompletedEventHandler
        
        Public Event AAA_AddDummyOrderCompleted As AAA_AddDummyOrderCompletedEventHandler
        
        Public Event CheckVoucherCodeCompleted As CheckVoucherCodeCompletedEventHandler
        
        Public Event UseVoucherCodeCompleted As UseVoucherCodeCompletedEventHandler
        
        Public Event SetPollModeCompleted As SetPollModeCompletedEventHandler
        
        Public Event GetWebOrdersCompleted As GetWebOrdersCompletedEventHandler
        
        ''' <summary>
        ''' The SoapAction URI and the request and response namespaces must match what the service
        ''' expects. Literal use with Wrapped style puts the parameters as child elements of one
        ''' element named after the method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/WebOrdersAPI/PopulateJournalForWebOrders", RequestNamespace:="http://webservices.example/WebOrdersAPI/", ResponseNamespace:="http://webservices.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PopulateJournalForWebOrders(ByVal szToken As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer) As PopulateJournalForWebOrdersResult
            ' Invoke maps the array to this method's parameters by position, so the element order
            ' must match the parameter list.
            Dim results() As Object = Me.Invoke("PopulateJournalForWebOrders", New Object() {szToken, szLocation, iDay, iMonth, iYear})
            ' With no ByRef parameters, the wrapped response holds only the return value, so it
            ' sits at index 0.
            Return CType(results(0),PopulateJournalForWebOrdersResult)
        End Function
        
        ''' <summary>
        ''' The day, month and year are sent unchecked. For example, 31, 2 and any year go to the
        ''' service unchanged.
        ''' </summary>
        Public Overloads Sub PopulateJournalForWebOrdersAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer)
            ' Forwarding Nothing as the user state means the completion event cannot tell apart
            ' several calls made this way.
            Me.PopulateJournalForWebOrdersAsync(szToken, szLocation, iDay, iMonth, iYear, Nothing)
        End Sub
        
        Public Overloads Sub PopulateJournalForWebOrdersAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and reused for every later
            ' one.
            If (Me.PopulateJournalForWebOrdersOperationCompleted Is Nothing) Then
                Me.PopulateJournalForWebOrdersOperationCompleted = AddressOf Me.OnPopulateJournalForWebOrdersOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback receives the outcome later, with userState
            ' carried through to it.
            Me.InvokeAsync("PopulateJournalForWebOrders", New Object() {szToken, szLocation, iDay, iMonth, iYear}, Me.PopulateJournalForWebOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnPopulateJournalForWebOrdersOperationCompleted(ByVal arg As Object)
            ' Declaring a Public Event makes Visual Basic generate a hidden delegate field named
            ' after the event plus "Event". Checking that field skips building event arguments
            ' when nobody is subscribed.
            If (Not (Me.PopulateJournalForWebOrdersCompletedEvent) Is Nothing) Then
                ' Error, Cancelled and UserState are copied alongside Results so that subscribers
                ' can tell a failed or cancelled call from a result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PopulateJournalForWebOrdersCompleted(Me, New PopulateJournalForWebOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the journal call: a document-literal wrapped message addressed to the
        ''' service's namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/WebOrdersAPI/ServiceTest", RequestNamespace:="http://webservices.example/WebOrdersAPI/", ResponseNamespace:="http://webservices.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer) As cServiceTestResult
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szToken, szLocation, iTerminalNo})
            ' Casts the single return element to cServiceTestResult; any other response type would
            ' fail this cast.
            Return CType(results(0),cServiceTestResult)
        End Function
        
        Public Overloads Sub ServiceTestAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer)
            Me.ServiceTestAsync(szToken, szLocation, iTerminalNo, Nothing)
        End Sub
        
        Public Overloads Sub ServiceTestAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal userState As Object)
            ' Follows the same lazy delegate caching as the journal operation.
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            Me.InvokeAsync("ServiceTest", New Object() {szToken, szLocation, iTerminalNo}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            ' Only raises ServiceTestCompleted when at least one handler is attached through its
            ' generated event field.
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservices.example/WebOrdersAPI/Logon", RequestNamespace:="http://webservices.example/WebOrdersAPI/", ResponseNamespace:="http://webservices.example/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Logon(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szAppGUID As String) As cLogonResult
            ' The four strings travel as plain parameters in the SOAP body, in the order company,
            ' user, password, application identifier.
            Dim results() As Object = Me.Invoke("Logon", New Object() {szCompanyCode, szUserName, szPassword, szAppGUID})
            ' The cLogonResult comes back as the only element of the results array.
            Return CType(results(0),cLogonResult)
        End Function
        
        Public Overloads Sub LogonAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szAppGUID As String)
            Me.LogonAsync(szCompanyCode, szUserName, szPassword, szAppGUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState passed here reaches the completion callback unchanged, so callers can use
        ''' it to match a logon to its response.
        ''' </summary>
        Public Overloads Sub LogonAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal szAppGUID As String, ByVal userState As Object)
            If (Me.LogonOperationCompleted Is Nothing) Then
                Me.LogonOperationCompleted = AddressOf Me.OnLogonOperationCompleted
            End If
            ' InvokeAsync uses the cached LogonOperationCompleted delegate, which points to
            ' OnLogonOperationCompleted.
            Me.InvokeAsync("Logon", New Object() {szCompanyCode, szUserName, szPassword, szAppGUID}, Me.LogonOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
