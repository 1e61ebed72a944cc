' Option Strict Off allows implicit narrowing conversions and late binding throughout. The class
' is a SOAP client for a web orders service, covering loyalty card activation, subscription
' lookup, notification and refund URL settings, order, receipt and at-store status, sales totals
' comparison and correction, and PLU stock and keyboard updates. Each operation follows one
' pattern: a synchronous function passes its arguments to Invoke and casts the first result
' element, and an Async overload without userState forwards Nothing to the full overload. The full
' overload lazily creates a per-instance completion delegate and hands it to InvokeAsync, and a
' private callback turns the InvokeCompletedEventArgs into a typed Completed event. The delegate
' fields and the events' backing fields are the only state these methods share, and an async
' result exists only once its Completed event fires.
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
        
        ''' <summary>
        ''' Completion callback for the asynchronous Logon call. InvokeAsync delivers the
        ''' InvokeCompletedEventArgs typed as Object, so it is cast back before its Results, Error,
        ''' Cancelled flag and UserState are copied into a LogonCompletedEventArgs.
        ''' </summary>
        Private Sub OnLogonOperationCompleted(ByVal arg As Object)
            ' LogonCompletedEvent is the hidden field Visual Basic keeps behind the LogonCompleted
            ' event. It is Nothing while no handler is attached, so the cast and the allocation
            ' are skipped and the reply is simply dropped.
            If (Not (Me.LogonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return value at index 0. When the call failed or
                ' was cancelled, Error or Cancelled says so, and handlers should check those
                ' before reading the result.
                RaiseEvent LogonCompleted(Me, New LogonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/ActivateLoyaltyCard", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivateLoyaltyCard(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal szCardNo As String, ByVal szActivationCode As String) As cActivateLoyaltyCardResult
            ' Invoke serializes the Object array as a wrapped, literal SOAP body under the
            ' attribute's request namespace, sends it, and blocks until the reply arrives. The
            ' values are paired by position with the parameters of the class method whose name is
            ' given as the string, so the array order must stay identical to the signature. A
            ' server fault surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("ActivateLoyaltyCard", New Object() {szToken, lCustomerNo, szCardNo, szActivationCode})
            ' results(0) is the return value, and any ByRef parameters would follow it. This
            ' signature has none, so index 0 is the only element read.
            Return CType(results(0),cActivateLoyaltyCardResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ActivateLoyaltyCardAsync(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal szCardNo As String, ByVal szActivationCode As String)
            ' Forwards with userState Nothing, so callers of this overload cannot tell overlapping
            ' ActivateLoyaltyCard calls apart inside the Completed handler.
            Me.ActivateLoyaltyCardAsync(szToken, lCustomerNo, szCardNo, szActivationCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateLoyaltyCardAsync(ByVal szToken As String, ByVal lCustomerNo As Long, ByVal szCardNo As String, ByVal szActivationCode As String, ByVal userState As Object)
            ' The completion delegate is created on first use and stored in a field. Every later
            ' call on this instance reuses that same delegate rather than allocating a new one.
            If (Me.ActivateLoyaltyCardOperationCompleted Is Nothing) Then
                Me.ActivateLoyaltyCardOperationCompleted = AddressOf Me.OnActivateLoyaltyCardOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply is later handed to
            ' OnActivateLoyaltyCardOperationCompleted through the synchronization context captured
            ' when the call starts, so a call made on a UI thread gets its handler run on that
            ' thread. userState travels unchanged into the event args.
            Me.InvokeAsync("ActivateLoyaltyCard", New Object() {szToken, lCustomerNo, szCardNo, szActivationCode}, Me.ActivateLoyaltyCardOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ActivateLoyaltyCard request, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnActivateLoyaltyCardOperationCompleted(ByVal arg As Object)
            ' Skips the work when nobody has subscribed to ActivateLoyaltyCardCompleted.
            ' RaiseEvent alone would also do nothing, but the check avoids the cast and the new
            ' event-args object.
            If (Not (Me.ActivateLoyaltyCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four InvokeCompletedEventArgs values are passed through unchanged. A handler
                ' must read Error and Cancelled before trusting the cActivateLoyaltyCardResult.
                RaiseEvent ActivateLoyaltyCardCompleted(Me, New ActivateLoyaltyCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/GetSubscription", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSubscription(ByVal szToken As String) As cGetSubscriptionResult
            ' The smallest call in the file: a one-element array holding only szToken. Every
            ' operation invoked here sends the token as its first element.
            Dim results() As Object = Me.Invoke("GetSubscription", New Object() {szToken})
            ' The reply is cast to cGetSubscriptionResult. With Option Strict Off, a mismatched
            ' type would fail only at run time with an InvalidCastException, not at compile time.
            Return CType(results(0),cGetSubscriptionResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSubscriptionAsync(ByVal szToken As String)
            ' Delegates to the userState overload with Nothing, so the GetSubscriptionCompleted
            ' event reports a Nothing UserState.
            Me.GetSubscriptionAsync(szToken, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSubscriptionAsync(ByVal szToken As String, ByVal userState As Object)
            ' Lazy one-time setup of the shared callback for GetSubscription. It is skipped on
            ' every call after the first on this instance.
            If (Me.GetSubscriptionOperationCompleted Is Nothing) Then
                Me.GetSubscriptionOperationCompleted = AddressOf Me.OnGetSubscriptionOperationCompleted
            End If
            ' Non-blocking. The only way to get the cGetSubscriptionResult from this path is the
            ' GetSubscriptionCompleted event.
            Me.InvokeAsync("GetSubscription", New Object() {szToken}, Me.GetSubscriptionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for GetSubscriptionAsync. It converts the generic completion data into
        ''' GetSubscriptionCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnGetSubscriptionOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completed reply is discarded without any allocation.
            If (Not (Me.GetSubscriptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when InvokeAsync started, carrying the caller's
                ' UserState back so overlapping requests can be matched.
                RaiseEvent GetSubscriptionCompleted(Me, New GetSubscriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/UpdateWebOrdersNotificationSettings", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateWebOrdersNotificationSettings(ByVal szToken As String, ByVal szURL As String, ByVal szAuthHeader As String, ByVal szAuthValue As String) As cUpdateNotificationSettingsResult
            ' Sends four strings in signature order: token, URL, header name and header value. No
            ' client-side checking is done, so an empty or malformed URL reaches the service as
            ' given.
            Dim results() As Object = Me.Invoke("UpdateWebOrdersNotificationSettings", New Object() {szToken, szURL, szAuthHeader, szAuthValue})
            ' Index 0 is cast to cUpdateNotificationSettingsResult, the only value this operation
            ' returns.
            Return CType(results(0),cUpdateNotificationSettingsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateWebOrdersNotificationSettingsAsync(ByVal szToken As String, ByVal szURL As String, ByVal szAuthHeader As String, ByVal szAuthValue As String)
            ' Convenience overload with no userState. It forwards Nothing.
            Me.UpdateWebOrdersNotificationSettingsAsync(szToken, szURL, szAuthHeader, szAuthValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateWebOrdersNotificationSettingsAsync(ByVal szToken As String, ByVal szURL As String, ByVal szAuthHeader As String, ByVal szAuthValue As String, ByVal userState As Object)
            ' Creates the UpdateWebOrdersNotificationSettings callback once per instance and
            ' reuses it afterward.
            If (Me.UpdateWebOrdersNotificationSettingsOperationCompleted Is Nothing) Then
                Me.UpdateWebOrdersNotificationSettingsOperationCompleted = AddressOf Me.OnUpdateWebOrdersNotificationSettingsOperationCompleted
            End If
            ' Starts the request in the background with the same four-element argument order as
            ' the synchronous version. Keep the two arrays in step if the signature changes.
            Me.InvokeAsync("UpdateWebOrdersNotificationSettings", New Object() {szToken, szURL, szAuthHeader, szAuthValue}, Me.UpdateWebOrdersNotificationSettingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback that turns InvokeCompletedEventArgs into
        ''' UpdateWebOrdersNotificationSettingsCompletedEventArgs.
        ''' </summary>
        Private Sub OnUpdateWebOrdersNotificationSettingsOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event args are built.
            If (Not (Me.UpdateWebOrdersNotificationSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the request threw, for example on a SOAP fault or a network
                ' failure. Cancelled is set after a matching CancelAsync on this instance.
                RaiseEvent UpdateWebOrdersNotificationSettingsCompleted(Me, New UpdateWebOrdersNotificationSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/UpdateRefundURL", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateRefundURL(ByVal szToken As String, ByVal szRefundURL As String, ByVal eAuthMethod As eAuthType, ByVal szAuthValue1 As String, ByVal szAuthValue2 As String) As cUpdateRefundURLResult
            ' Five elements. The eAuthType value is written by the XML serializer using the
            ' enumeration member's name, so renaming an eAuthType member changes what is sent.
            ' szAuthValue1 and szAuthValue2 are passed as given.
            Dim results() As Object = Me.Invoke("UpdateRefundURL", New Object() {szToken, szRefundURL, eAuthMethod, szAuthValue1, szAuthValue2})
            ' Cast of the first result element to cUpdateRefundURLResult.
            Return CType(results(0),cUpdateRefundURLResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateRefundURLAsync(ByVal szToken As String, ByVal szRefundURL As String, ByVal eAuthMethod As eAuthType, ByVal szAuthValue1 As String, ByVal szAuthValue2 As String)
            ' Supplies Nothing as userState and otherwise forwards all five arguments in order.
            Me.UpdateRefundURLAsync(szToken, szRefundURL, eAuthMethod, szAuthValue1, szAuthValue2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateRefundURLAsync(ByVal szToken As String, ByVal szRefundURL As String, ByVal eAuthMethod As eAuthType, ByVal szAuthValue1 As String, ByVal szAuthValue2 As String, ByVal userState As Object)
            ' One-time creation of the UpdateRefundURL completion delegate for this proxy
            ' instance.
            If (Me.UpdateRefundURLOperationCompleted Is Nothing) Then
                Me.UpdateRefundURLOperationCompleted = AddressOf Me.OnUpdateRefundURLOperationCompleted
            End If
            ' Asynchronous counterpart of UpdateRefundURL. The argument array must match the
            ' synchronous one element for element.
            Me.InvokeAsync("UpdateRefundURL", New Object() {szToken, szRefundURL, eAuthMethod, szAuthValue1, szAuthValue2}, Me.UpdateRefundURLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of UpdateRefundURLAsync and raises the typed UpdateRefundURLCompleted
        ''' event.
        ''' </summary>
        Private Sub OnUpdateRefundURLOperationCompleted(ByVal arg As Object)
            ' Guard against building event args when no handler is attached.
            If (Not (Me.UpdateRefundURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' [Error] is the bracket-escaped form of the same Error property used in the other
                ' callbacks. The brackets only escape the identifier and change nothing.
                RaiseEvent UpdateRefundURLCompleted(Me, New UpdateRefundURLCompletedEventArgs(invokeArgs.Results, invokeArgs.[Error], invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/UpdateWebOrdersStatus", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateWebOrdersStatus(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal eNewOrderStatus As eOrderStatus, ByVal iday As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSec As Integer, ByVal bOffline As Boolean) As cUpdateTotalsResult
            ' Twelve elements. The timestamp travels as six separate integers (day, month, year,
            ' hour, minute, second), with no client-side validation, so a month of 13 reaches the
            ' service unchanged. bOffline is the last element and must stay last.
            Dim results() As Object = Me.Invoke("UpdateWebOrdersStatus", New Object() {szToken, sLocation, iTerminalNo, lOrderNo, eNewOrderStatus, iday, iMonth, iYear, iHour, iMin, iSec, bOffline})
            ' Returns cUpdateTotalsResult, the same result type used by
            ' UpdateReceiptPrintedStatus, UpdatePluStockLevel and UpdatePluKeyboardAllocation, so
            ' one handler for that type can serve all four.
            Return CType(results(0),cUpdateTotalsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateWebOrdersStatusAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal eNewOrderStatus As eOrderStatus, ByVal iday As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSec As Integer, ByVal bOffline As Boolean)
            ' Thirteen-argument forwarder: the twelve operation values plus Nothing for userState.
            Me.UpdateWebOrdersStatusAsync(szToken, sLocation, iTerminalNo, lOrderNo, eNewOrderStatus, iday, iMonth, iYear, iHour, iMin, iSec, bOffline, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateWebOrdersStatusAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal eNewOrderStatus As eOrderStatus, ByVal iday As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSec As Integer, ByVal bOffline As Boolean, ByVal userState As Object)
            ' Lazily creates and caches the UpdateWebOrdersStatus callback.
            If (Me.UpdateWebOrdersStatusOperationCompleted Is Nothing) Then
                Me.UpdateWebOrdersStatusOperationCompleted = AddressOf Me.OnUpdateWebOrdersStatusOperationCompleted
            End If
            ' Same twelve-element array as the synchronous call. Each integer and the eOrderStatus
            ' value are boxed into the Object array before serialization.
            Me.InvokeAsync("UpdateWebOrdersStatus", New Object() {szToken, sLocation, iTerminalNo, lOrderNo, eNewOrderStatus, iday, iMonth, iYear, iHour, iMin, iSec, bOffline}, Me.UpdateWebOrdersStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UpdateWebOrdersStatusAsync. The result inside the event args is a
        ''' cUpdateTotalsResult.
        ''' </summary>
        Private Sub OnUpdateWebOrdersStatusOperationCompleted(ByVal arg As Object)
            ' Early out when UpdateWebOrdersStatusCompleted has no subscribers.
            If (Not (Me.UpdateWebOrdersStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data so handlers receive the order status outcome with the
                ' caller's UserState.
                RaiseEvent UpdateWebOrdersStatusCompleted(Me, New UpdateWebOrdersStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/GetSalesTotals", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSalesTotals(ByVal szToken As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iTillNo As Integer) As cGetSalesTotalsResult
            ' Six elements: token, location, the day, month and year as integers, then iTillNo
            ' last. For example, GetSalesTotals(t, loc, 5, 3, y, 2) produces {t, loc, 5, 3, y, 2}.
            Dim results() As Object = Me.Invoke("GetSalesTotals", New Object() {szToken, szLocation, iDay, iMonth, iYear, iTillNo})
            ' The cGetSalesTotalsResult comes back at index 0 of the reply array.
            Return CType(results(0),cGetSalesTotalsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSalesTotalsAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iTillNo As Integer)
            ' Forwards the six query values with Nothing as userState.
            Me.GetSalesTotalsAsync(szToken, szLocation, iDay, iMonth, iYear, iTillNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSalesTotalsAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iTillNo As Integer, ByVal userState As Object)
            ' One delegate per instance serves every GetSalesTotalsAsync call.
            If (Me.GetSalesTotalsOperationCompleted Is Nothing) Then
                Me.GetSalesTotalsOperationCompleted = AddressOf Me.OnGetSalesTotalsOperationCompleted
            End If
            ' Background request. Several queries for different tills can run at once if each is
            ' given a distinct userState to tell the replies apart.
            Me.InvokeAsync("GetSalesTotals", New Object() {szToken, szLocation, iDay, iMonth, iYear, iTillNo}, Me.GetSalesTotalsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completed GetSalesTotals request into GetSalesTotalsCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetSalesTotalsOperationCompleted(ByVal arg As Object)
            ' Avoids the cast and allocation when no handler is attached.
            If (Not (Me.GetSalesTotalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should use UserState to match each reply to the till or day it was
                ' requested for.
                RaiseEvent GetSalesTotalsCompleted(Me, New GetSalesTotalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/FixWebOrderDoubleJournal", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FixWebOrderDoubleJournal(ByVal szToken As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer) As cFixWebOrderSalesResult
            ' Eight elements: token, location, then a from-date and a to-date, each as day, month
            ' and year integers. The result type is cFixWebOrderSalesResult, the same type
            ' FixWebOrderSales returns.
            Dim results() As Object = Me.Invoke("FixWebOrderDoubleJournal", New Object() {szToken, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear})
            ' Cast of the reply to cFixWebOrderSalesResult.
            Return CType(results(0),cFixWebOrderSalesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FixWebOrderDoubleJournalAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer)
            ' Forwards the date range with Nothing as userState.
            Me.FixWebOrderDoubleJournalAsync(szToken, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FixWebOrderDoubleJournalAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal userState As Object)
            ' Creates the FixWebOrderDoubleJournal callback on first use only.
            If (Me.FixWebOrderDoubleJournalOperationCompleted Is Nothing) Then
                Me.FixWebOrderDoubleJournalOperationCompleted = AddressOf Me.OnFixWebOrderDoubleJournalOperationCompleted
            End If
            ' Asynchronous form with the same eight-element order as the synchronous call.
            Me.InvokeAsync("FixWebOrderDoubleJournal", New Object() {szToken, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear}, Me.FixWebOrderDoubleJournalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises FixWebOrderDoubleJournalCompleted.
        ''' </summary>
        Private Sub OnFixWebOrderDoubleJournalOperationCompleted(ByVal arg As Object)
            ' Nothing is built if the event has no handlers.
            If (Not (Me.FixWebOrderDoubleJournalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args expose the cFixWebOrderSalesResult together with Error, Cancelled
                ' and UserState.
                RaiseEvent FixWebOrderDoubleJournalCompleted(Me, New FixWebOrderDoubleJournalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/CompareWebOrderSales", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompareWebOrderSales(ByVal szToken As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer) As cCompareWebOrderSalesResult
            ' Takes exactly the same eight parameters, in the same order, as
            ' FixWebOrderDoubleJournal and FixWebOrderSales, so a range prepared for one of these
            ' operations can be passed unchanged to the others.
            Dim results() As Object = Me.Invoke("CompareWebOrderSales", New Object() {szToken, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear})
            ' Index 0 holds the cCompareWebOrderSalesResult.
            Return CType(results(0),cCompareWebOrderSalesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompareWebOrderSalesAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer)
            ' Userless overload that forwards Nothing.
            Me.CompareWebOrderSalesAsync(szToken, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompareWebOrderSalesAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal userState As Object)
            ' Lazy, per-instance caching of the CompareWebOrderSales completion delegate.
            If (Me.CompareWebOrderSalesOperationCompleted Is Nothing) Then
                Me.CompareWebOrderSalesOperationCompleted = AddressOf Me.OnCompareWebOrderSalesOperationCompleted
            End If
            ' Starts the comparison without blocking. The outcome arrives through
            ' CompareWebOrderSalesCompleted.
            Me.InvokeAsync("CompareWebOrderSales", New Object() {szToken, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear}, Me.CompareWebOrderSalesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for CompareWebOrderSalesAsync.
        ''' </summary>
        Private Sub OnCompareWebOrderSalesOperationCompleted(ByVal arg As Object)
            ' Skip when no subscriber exists.
            If (Not (Me.CompareWebOrderSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply and status flags through unchanged to
                ' CompareWebOrderSalesCompleted handlers.
                RaiseEvent CompareWebOrderSalesCompleted(Me, New CompareWebOrderSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/FixWebOrderSales", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FixWebOrderSales(ByVal szToken As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer) As cFixWebOrderSalesResult
            ' Same eight-element argument layout as CompareWebOrderSales, sent under the
            ' FixWebOrderSales operation name.
            Dim results() As Object = Me.Invoke("FixWebOrderSales", New Object() {szToken, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear})
            ' Shares the cFixWebOrderSalesResult type with FixWebOrderDoubleJournal.
            Return CType(results(0),cFixWebOrderSalesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FixWebOrderSalesAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer)
            ' Forwards the range with userState Nothing.
            Me.FixWebOrderSalesAsync(szToken, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FixWebOrderSalesAsync(ByVal szToken As String, ByVal szLocation As String, ByVal iFromDay As Integer, ByVal iFromMonth As Integer, ByVal iFromYear As Integer, ByVal iToDay As Integer, ByVal iToMonth As Integer, ByVal iToYear As Integer, ByVal userState As Object)
            ' The FixWebOrderSales delegate is built once and then reused.
            If (Me.FixWebOrderSalesOperationCompleted Is Nothing) Then
                Me.FixWebOrderSalesOperationCompleted = AddressOf Me.OnFixWebOrderSalesOperationCompleted
            End If
            ' Asynchronous FixWebOrderSales. The array must stay in step with the synchronous
            ' version.
            Me.InvokeAsync("FixWebOrderSales", New Object() {szToken, szLocation, iFromDay, iFromMonth, iFromYear, iToDay, iToMonth, iToYear}, Me.FixWebOrderSalesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of FixWebOrderSalesAsync.
        ''' </summary>
        Private Sub OnFixWebOrderSalesOperationCompleted(ByVal arg As Object)
            ' Returns without work when FixWebOrderSalesCompleted is unhandled.
            If (Not (Me.FixWebOrderSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event carrying the cFixWebOrderSalesResult.
                RaiseEvent FixWebOrderSalesCompleted(Me, New FixWebOrderSalesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/UpdateAtStoreStatus", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateAtStoreStatus(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal arrItems() As cWebTransItem, ByVal eStatus As eAtStoreStatus, ByVal dPayTotal As Double) As cUpdateAtStoreStatusResult
            ' Seven elements. The whole cWebTransItem array is one element of the Object array,
            ' not spread across several, and the serializer writes it as a nested list of items.
            ' dPayTotal goes as a Double, so fractional amounts carry floating-point precision.
            Dim results() As Object = Me.Invoke("UpdateAtStoreStatus", New Object() {szToken, sLocation, iTerminalNo, lOrderNo, arrItems, eStatus, dPayTotal})
            ' Result cast to cUpdateAtStoreStatusResult.
            Return CType(results(0),cUpdateAtStoreStatusResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateAtStoreStatusAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal arrItems() As cWebTransItem, ByVal eStatus As eAtStoreStatus, ByVal dPayTotal As Double)
            ' Forwards the order, its items, the status and the pay total with Nothing as
            ' userState.
            Me.UpdateAtStoreStatusAsync(szToken, sLocation, iTerminalNo, lOrderNo, arrItems, eStatus, dPayTotal, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateAtStoreStatusAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal arrItems() As cWebTransItem, ByVal eStatus As eAtStoreStatus, ByVal dPayTotal As Double, ByVal userState As Object)
            ' One-time creation of the UpdateAtStoreStatus callback.
            If (Me.UpdateAtStoreStatusOperationCompleted Is Nothing) Then
                Me.UpdateAtStoreStatusOperationCompleted = AddressOf Me.OnUpdateAtStoreStatusOperationCompleted
            End If
            ' arrItems is passed by reference into the array and read when serialization runs.
            ' Changing its contents before the request is written may change what is sent.
            Me.InvokeAsync("UpdateAtStoreStatus", New Object() {szToken, sLocation, iTerminalNo, lOrderNo, arrItems, eStatus, dPayTotal}, Me.UpdateAtStoreStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for UpdateAtStoreStatusAsync.
        ''' </summary>
        Private Sub OnUpdateAtStoreStatusOperationCompleted(ByVal arg As Object)
            ' No handler means no event args are created.
            If (Not (Me.UpdateAtStoreStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdateAtStoreStatusCompleted with the reply and the caller's UserState.
                RaiseEvent UpdateAtStoreStatusCompleted(Me, New UpdateAtStoreStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/UpdateReceiptPrintedStatus", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateReceiptPrintedStatus(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal eNewPrintedStatus As ePrintOrderStatus) As cUpdateTotalsResult
            ' Five elements identifying the order by location, terminal number and order number,
            ' plus the new ePrintOrderStatus value.
            Dim results() As Object = Me.Invoke("UpdateReceiptPrintedStatus", New Object() {szToken, sLocation, iTerminalNo, lOrderNo, eNewPrintedStatus})
            ' Returns the shared cUpdateTotalsResult type.
            Return CType(results(0),cUpdateTotalsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateReceiptPrintedStatusAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal eNewPrintedStatus As ePrintOrderStatus)
            ' Forwards with Nothing for userState.
            Me.UpdateReceiptPrintedStatusAsync(szToken, sLocation, iTerminalNo, lOrderNo, eNewPrintedStatus, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateReceiptPrintedStatusAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal eNewPrintedStatus As ePrintOrderStatus, ByVal userState As Object)
            ' Lazy setup of the UpdateReceiptPrintedStatus callback.
            If (Me.UpdateReceiptPrintedStatusOperationCompleted Is Nothing) Then
                Me.UpdateReceiptPrintedStatusOperationCompleted = AddressOf Me.OnUpdateReceiptPrintedStatusOperationCompleted
            End If
            ' Non-blocking version of UpdateReceiptPrintedStatus with the same five-element order.
            Me.InvokeAsync("UpdateReceiptPrintedStatus", New Object() {szToken, sLocation, iTerminalNo, lOrderNo, eNewPrintedStatus}, Me.UpdateReceiptPrintedStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion data into UpdateReceiptPrintedStatusCompletedEventArgs.
        ''' </summary>
        Private Sub OnUpdateReceiptPrintedStatusOperationCompleted(ByVal arg As Object)
            ' Guard for the no-subscriber case.
            If (Not (Me.UpdateReceiptPrintedStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the cUpdateTotalsResult along with the error and cancellation
                ' flags.
                RaiseEvent UpdateReceiptPrintedStatusCompleted(Me, New UpdateReceiptPrintedStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/UpdatePluStockLevel", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePluStockLevel(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lPluNo As Long, ByVal eNumInuse As eInuse) As cUpdateTotalsResult
            ' Five elements. lPluNo is a 64-bit Long, and eNumInuse is serialized by enumeration
            ' member name.
            Dim results() As Object = Me.Invoke("UpdatePluStockLevel", New Object() {szToken, sLocation, iTerminalNo, lPluNo, eNumInuse})
            ' Reply cast to cUpdateTotalsResult.
            Return CType(results(0),cUpdateTotalsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdatePluStockLevelAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lPluNo As Long, ByVal eNumInuse As eInuse)
            ' Forwards with Nothing as userState.
            Me.UpdatePluStockLevelAsync(szToken, sLocation, iTerminalNo, lPluNo, eNumInuse, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdatePluStockLevelAsync(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lPluNo As Long, ByVal eNumInuse As eInuse, ByVal userState As Object)
            ' Creates the UpdatePluStockLevel callback only on the first asynchronous call.
            If (Me.UpdatePluStockLevelOperationCompleted Is Nothing) Then
                Me.UpdatePluStockLevelOperationCompleted = AddressOf Me.OnUpdatePluStockLevelOperationCompleted
            End If
            ' Starts the stock level update without blocking.
            Me.InvokeAsync("UpdatePluStockLevel", New Object() {szToken, sLocation, iTerminalNo, lPluNo, eNumInuse}, Me.UpdatePluStockLevelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for UpdatePluStockLevelAsync.
        ''' </summary>
        Private Sub OnUpdatePluStockLevelOperationCompleted(ByVal arg As Object)
            ' Skips work when UpdatePluStockLevelCompleted has no handlers.
            If (Not (Me.UpdatePluStockLevelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed completion event with the caller's UserState.
                RaiseEvent UpdatePluStockLevelCompleted(Me, New UpdatePluStockLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://jalnodex.co.uk/WebOrdersAPI/UpdatePluKeyboardAllocation", RequestNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", ResponseNamespace:="http://jalnodex.co.uk/WebOrdersAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePluKeyboardAllocation(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lKeyboardNo As Long, ByVal iPageNo As Integer, ByVal iRow As Integer, ByVal iCol As Integer, ByVal szKeyText As String, ByVal lPluNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lOldPLU As Long) As cUpdateTotalsResult
            ' The longest argument list in the file, with thirteen elements. The key position is
            ' given as keyboard, page, row and column, followed by the key caption, the new PLU, a
            ' day, month and year, and lOldPLU last. As in every call here, the array order must
            ' exactly mirror the parameter list.
            Dim results() As Object = Me.Invoke("UpdatePluKeyboardAllocation", New Object() {szToken, sLocation, iTerminalNo, lKeyboardNo, iPageNo, iRow, iCol, szKeyText, lPluNo, iDay, iMonth, iYear, lOldPLU})
            ' Returns the shared cUpdateTotalsResult from index 0 of the reply.
            Return CType(results(0),cUpdateTotalsResult)
        End Function
        
    End Class
    
End Namespace
