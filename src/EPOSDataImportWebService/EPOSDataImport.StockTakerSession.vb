' Exposes a set of remote SOAP operations as methods on a SoapHttpClientProtocol client: break and
' log-on/log-off records, a device session with logon and kill, product and stock-count uploads,
' and lookups of products, tax rates, categories, units, locations and suppliers. Most operations
' have a blocking method that packs its arguments into an object array in signature order, calls
' Invoke with the operation name and casts the first returned element to the declared type. Each
' operation also has an Async overload pair. The short overload forwards with a Nothing user
' state; the long one creates a completion callback once, caches it and starts InvokeAsync. That
' callback turns the library's InvokeCompletedEventArgs into a typed event, raised only when a
' handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    Partial Public Class EPOSDataImport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub TaBreakInOutAsync(ByVal szKey As String, ByVal lClerkID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSecond As Integer, ByVal bStatusOnly As Boolean)
            ' Forwards with userState Nothing, so every completion started through this overload
            ' carries the same Nothing UserState, and concurrent break calls cannot be told apart
            ' in the completed event.
            Me.TaBreakInOutAsync(szKey, lClerkID, iDay, iMonth, iYear, iHour, iMin, iSecond, bStatusOnly, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaBreakInOutAsync(ByVal szKey As String, ByVal lClerkID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSecond As Integer, ByVal bStatusOnly As Boolean, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept for every
            ' later one, so all pending TaBreakInOut requests on this instance report through the
            ' same handler.
            If (Me.TaBreakInOutOperationCompleted Is Nothing) Then
                Me.TaBreakInOutOperationCompleted = AddressOf Me.OnTaBreakInOutOperationCompleted
            End If
            ' InvokeAsync returns at once and the reply arrives later through the callback.
            ' Arguments are serialized by position, so the array must follow the parameter order
            ' day, month, year, hour, minute, second; swapping two Integer entries still compiles
            ' but sends wrong values.
            Me.InvokeAsync("TaBreakInOut", New Object() {szKey, lClerkID, iDay, iMonth, iYear, iHour, iMin, iSecond, bStatusOnly}, Me.TaBreakInOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync runs this on the synchronization context captured when the call started, for
        ''' example the UI thread in a forms application, so handlers can touch controls directly.
        ''' </summary>
        Private Sub OnTaBreakInOutOperationCompleted(ByVal arg As Object)
            ' TaBreakInOutCompletedEvent is the hidden field VB keeps for the event. It is Nothing
            ' while no handler is attached, and then the outcome, including any error, is dropped
            ' without notice.
            If (Not (Me.TaBreakInOutCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object, so
                ' this cast matches what the library supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments; a
                ' failed or cancelled call carries no usable reply, so handlers should test Error
                ' and Cancelled first.
                RaiseEvent TaBreakInOutCompleted(Me, New TaBreakInOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/TaLogOnLogOffV2", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaLogOnLogOffV2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lClerkID As Long, ByVal eMode As eTAMode, ByVal lJobCode As Long, ByVal szEmployeeID As String, ByVal dRate As Double, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSecond As Integer, ByVal bCheckRota As Boolean, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer) As cTimeAttendanceRec
            ' Blocks the calling thread for the whole HTTP round trip, and a SOAP fault or
            ' transport failure comes back as an exception from Invoke, not as a return value.
            ' Year, month and day come first here, the reverse of the break call, followed by the
            ' clock time, the rota flag and a separate business day, month and year.
            Dim results() As Object = Me.Invoke("TaLogOnLogOffV2", New Object() {szCompanyCode, szLocation, lClerkID, eMode, lJobCode, szEmployeeID, dRate, iYear, iMonth, iDay, iHour, iMin, iSecond, bCheckRota, iBusDay, iBusMonth, iBusYear})
            ' results(0) holds the operation's return element; the cast throws
            ' InvalidCastException if the deserialized value is not a cTimeAttendanceRec.
            Return CType(results(0),cTimeAttendanceRec)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TaLogOnLogOffV2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lClerkID As Long, ByVal eMode As eTAMode, ByVal lJobCode As Long, ByVal szEmployeeID As String, ByVal dRate As Double, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSecond As Integer, ByVal bCheckRota As Boolean, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer)
            ' Passes Nothing as the user state, so the completed event cannot say which of several
            ' overlapping log-on/log-off calls it belongs to.
            Me.TaLogOnLogOffV2Async(szCompanyCode, szLocation, lClerkID, eMode, lJobCode, szEmployeeID, dRate, iYear, iMonth, iDay, iHour, iMin, iSecond, bCheckRota, iBusDay, iBusMonth, iBusYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TaLogOnLogOffV2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lClerkID As Long, ByVal eMode As eTAMode, ByVal lJobCode As Long, ByVal szEmployeeID As String, ByVal dRate As Double, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSecond As Integer, ByVal bCheckRota As Boolean, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal userState As Object)
            ' Same lazy caching as the other operations: one delegate per operation per client
            ' instance, created on first use.
            If (Me.TaLogOnLogOffV2OperationCompleted Is Nothing) Then
                Me.TaLogOnLogOffV2OperationCompleted = AddressOf Me.OnTaLogOnLogOffV2OperationCompleted
            End If
            ' All 17 values go in the blocking method's order. eMode is an eTAMode enum, which XML
            ' serialization writes by member name, so client and service must agree on those
            ' names.
            Me.InvokeAsync("TaLogOnLogOffV2", New Object() {szCompanyCode, szLocation, lClerkID, eMode, lJobCode, szEmployeeID, dRate, iYear, iMonth, iDay, iHour, iMin, iSecond, bCheckRota, iBusDay, iBusMonth, iBusYear}, Me.TaLogOnLogOffV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the log-on/log-off call, run on the context captured when
        ''' InvokeAsync was called.
        ''' </summary>
        Private Sub OnTaLogOnLogOffV2OperationCompleted(ByVal arg As Object)
            ' With no subscriber the returned record or error is thrown away.
            If (Not (Me.TaLogOnLogOffV2CompletedEvent) Is Nothing) Then
                ' The callback argument is typed Object by the delegate signature, so it is cast
                ' back to the library's completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries the returned record inside Results; handlers should check
                ' Error and Cancelled before reading it.
                RaiseEvent TaLogOnLogOffV2Completed(Me, New TaLogOnLogOffV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_KillSession", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_KillSession(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Long) As Boolean
            ' Sends company code, location and device ID as three values and waits for the
            ' service's Boolean outcome.
            Dim results() As Object = Me.Invoke("StockTaker_KillSession", New Object() {szCompanyCode, szLocation, lDeviceID})
            ' Under Option Strict Off, CType converts any convertible value to Boolean; a Nothing
            ' entry would also give False, so False cannot by itself separate a refusal from an
            ' empty reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_KillSessionAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Long)
            ' Convenience overload with no user state.
            Me.StockTaker_KillSessionAsync(szCompanyCode, szLocation, lDeviceID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_KillSessionAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Long, ByVal userState As Object)
            ' The kill-session callback is created once and reused, like the other operations.
            If (Me.StockTaker_KillSessionOperationCompleted Is Nothing) Then
                Me.StockTaker_KillSessionOperationCompleted = AddressOf Me.OnStockTaker_KillSessionOperationCompleted
            End If
            ' Three arguments in the order company code, location, device ID; the userState given
            ' here is returned unchanged in the completed event.
            Me.InvokeAsync("StockTaker_KillSession", New Object() {szCompanyCode, szLocation, lDeviceID}, Me.StockTaker_KillSessionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised on the captured synchronization context after the kill-session request finishes.
        ''' </summary>
        Private Sub OnStockTaker_KillSessionOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing subscribes, so an async kill with no handler gives the
            ' caller no sign of success or failure.
            If (Not (Me.StockTaker_KillSessionCompletedEvent) Is Nothing) Then
                ' Recovers the library's completion arguments from the Object parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome travels inside Results of the typed event arguments.
                RaiseEvent StockTaker_KillSessionCompleted(Me, New StockTaker_KillSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_Logon", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_Logon(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Long, ByVal eAppType As eApplicationType, ByVal szVersion As String, ByVal szIP As String, ByVal szTillDesc As String) As cStockTakerLogonResult
            ' Sends the device identity with eAppType, the version string, the IP text and a till
            ' description. lDeviceID is a Long here but an Integer in the lookup calls, so an ID
            ' such as 3000000000 fits this call but would overflow the 2147483647 limit of those.
            Dim results() As Object = Me.Invoke("StockTaker_Logon", New Object() {szCompanyCode, szLocation, lDeviceID, eAppType, szVersion, szIP, szTillDesc})
            ' Casts the first reply element to cStockTakerLogonResult; another type would raise
            ' InvalidCastException.
            Return CType(results(0),cStockTakerLogonResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_LogonAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Long, ByVal eAppType As eApplicationType, ByVal szVersion As String, ByVal szIP As String, ByVal szTillDesc As String)
            ' Forwards with a Nothing user state.
            Me.StockTaker_LogonAsync(szCompanyCode, szLocation, lDeviceID, eAppType, szVersion, szIP, szTillDesc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_LogonAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Long, ByVal eAppType As eApplicationType, ByVal szVersion As String, ByVal szIP As String, ByVal szTillDesc As String, ByVal userState As Object)
            ' The logon callback is created on first async use only.
            If (Me.StockTaker_LogonOperationCompleted Is Nothing) Then
                Me.StockTaker_LogonOperationCompleted = AddressOf Me.OnStockTaker_LogonOperationCompleted
            End If
            ' Seven arguments in the blocking method's order; eAppType is serialized by its enum
            ' member name.
            Me.InvokeAsync("StockTaker_Logon", New Object() {szCompanyCode, szLocation, lDeviceID, eAppType, szVersion, szIP, szTillDesc}, Me.StockTaker_LogonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for logon, run on the context captured at the start of the call.
        ''' </summary>
        Private Sub OnStockTaker_LogonOperationCompleted(ByVal arg As Object)
            ' No handler attached means the logon result is discarded.
            If (Not (Me.StockTaker_LogonCompletedEvent) Is Nothing) Then
                ' Unwraps the completion data that InvokeAsync delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error before using the logon result carried in Results.
                RaiseEvent StockTaker_LogonCompleted(Me, New StockTaker_LogonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_SendProductUpdates", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_SendProductUpdates(ByVal szTokenID As String, ByVal arrUpdates() As cProductUpdateRec) As cStockTaker_SendProductUpdatesResult
            ' The whole arrUpdates array goes in one request, so its size sets the size of the
            ' SOAP body. szTokenID is passed through as given; this class neither issues nor
            ' checks it.
            Dim results() As Object = Me.Invoke("StockTaker_SendProductUpdates", New Object() {szTokenID, arrUpdates})
            ' Casts the first reply element to the update result type.
            Return CType(results(0),cStockTaker_SendProductUpdatesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_SendProductUpdatesAsync(ByVal szTokenID As String, ByVal arrUpdates() As cProductUpdateRec)
            ' No user state is attached with this overload.
            Me.StockTaker_SendProductUpdatesAsync(szTokenID, arrUpdates, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_SendProductUpdatesAsync(ByVal szTokenID As String, ByVal arrUpdates() As cProductUpdateRec, ByVal userState As Object)
            ' One cached callback serves every pending product-update request on this instance.
            If (Me.StockTaker_SendProductUpdatesOperationCompleted Is Nothing) Then
                Me.StockTaker_SendProductUpdatesOperationCompleted = AddressOf Me.OnStockTaker_SendProductUpdatesOperationCompleted
            End If
            ' Token first, array second, matching the parameter order the serializer expects.
            Me.InvokeAsync("StockTaker_SendProductUpdates", New Object() {szTokenID, arrUpdates}, Me.StockTaker_SendProductUpdatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the product-update request finishes.
        ''' </summary>
        Private Sub OnStockTaker_SendProductUpdatesOperationCompleted(ByVal arg As Object)
            ' Without subscribers, failures of the upload go unnoticed.
            If (Not (Me.StockTaker_SendProductUpdatesCompletedEvent) Is Nothing) Then
                ' The Object argument is the library's completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results and error state on to subscribers unchanged.
                RaiseEvent StockTaker_SendProductUpdatesCompleted(Me, New StockTaker_SendProductUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_SendStockCount", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_SendStockCount(ByVal szTokenID As String, ByVal objStockRec As cStockCountRec, ByVal iBlockNo As Integer) As cStockTaker_SendStockCountResult
            ' Sends one stock count record and its iBlockNo per request; several blocks take
            ' several calls, each waiting for its own reply.
            Dim results() As Object = Me.Invoke("StockTaker_SendStockCount", New Object() {szTokenID, objStockRec, iBlockNo})
            ' The service's answer for this block is the first returned element.
            Return CType(results(0),cStockTaker_SendStockCountResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_SendStockCountAsync(ByVal szTokenID As String, ByVal objStockRec As cStockCountRec, ByVal iBlockNo As Integer)
            ' Forwards with Nothing, so overlapping block uploads started here cannot be matched
            ' to their completions; use the userState overload, for example passing the block
            ' number.
            Me.StockTaker_SendStockCountAsync(szTokenID, objStockRec, iBlockNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_SendStockCountAsync(ByVal szTokenID As String, ByVal objStockRec As cStockCountRec, ByVal iBlockNo As Integer, ByVal userState As Object)
            ' Delegate cached after the first stock-count upload.
            If (Me.StockTaker_SendStockCountOperationCompleted Is Nothing) Then
                Me.StockTaker_SendStockCountOperationCompleted = AddressOf Me.OnStockTaker_SendStockCountOperationCompleted
            End If
            ' Token, record and block number in that order; userState comes back in the completed
            ' event.
            Me.InvokeAsync("StockTaker_SendStockCount", New Object() {szTokenID, objStockRec, iBlockNo}, Me.StockTaker_SendStockCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for a stock-count upload.
        ''' </summary>
        Private Sub OnStockTaker_SendStockCountOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.StockTaker_SendStockCountCompletedEvent) Is Nothing) Then
                ' Recovers the completion arguments from the callback parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive UserState, which is the only way to pair a completion with
                ' the block it sent.
                RaiseEvent StockTaker_SendStockCountCompleted(Me, New StockTaker_SendStockCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_GetProducts", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetProducts(ByVal szTokenID As String, ByVal szLocation As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer) As cStockTaker_GetProductsResult
            ' lLastID, lRecords and the six last-time parts are sent unchanged; for a last time of
            ' 14:05:30 pass iLastHour 14, iLastMin 5 and iLastSec 30. Day comes before month and
            ' year here.
            Dim results() As Object = Me.Invoke("StockTaker_GetProducts", New Object() {szTokenID, szLocation, lLastID, lRecords, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec})
            ' Casts the first reply element to the product result type.
            Return CType(results(0),cStockTaker_GetProductsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetProductsAsync(ByVal szTokenID As String, ByVal szLocation As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer)
            ' Forwards ten values plus a Nothing user state.
            Me.StockTaker_GetProductsAsync(szTokenID, szLocation, lLastID, lRecords, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetProductsAsync(ByVal szTokenID As String, ByVal szLocation As String, ByVal lLastID As Long, ByVal lRecords As Long, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal userState As Object)
            ' The product-fetch callback is created once and reused.
            If (Me.StockTaker_GetProductsOperationCompleted Is Nothing) Then
                Me.StockTaker_GetProductsOperationCompleted = AddressOf Me.OnStockTaker_GetProductsOperationCompleted
            End If
            ' The array mirrors the ten parameters in order; any mismatch shifts values into the
            ' wrong fields of the request.
            Me.InvokeAsync("StockTaker_GetProducts", New Object() {szTokenID, szLocation, lLastID, lRecords, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec}, Me.StockTaker_GetProductsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the product fetch.
        ''' </summary>
        Private Sub OnStockTaker_GetProductsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the fetched data is dropped.
            If (Not (Me.StockTaker_GetProductsCompletedEvent) Is Nothing) Then
                ' Unwraps the library's completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The product result reaches handlers through Results.
                RaiseEvent StockTaker_GetProductsCompleted(Me, New StockTaker_GetProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_GetTaxRates2", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetTaxRates2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String) As cStockTaker_GetStockDataResult
            ' This lookup and the others ending in 2 identify the caller by szUser and szPass
            ' values rather than by the token used by the upload calls; lDeviceID here is an
            ' Integer.
            Dim results() As Object = Me.Invoke("StockTaker_GetTaxRates2", New Object() {szCompanyCode, szLocation, lDeviceID, szUser, szPass})
            ' Every lookup ending in 2 returns cStockTaker_GetStockDataResult, so the caller knows
            ' what the data holds only from which method it called.
            Return CType(results(0),cStockTaker_GetStockDataResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetTaxRates2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String)
            ' Convenience overload with no user state.
            Me.StockTaker_GetTaxRates2Async(szCompanyCode, szLocation, lDeviceID, szUser, szPass, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetTaxRates2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String, ByVal userState As Object)
            ' Lazy, one-time creation of the tax-rate callback.
            If (Me.StockTaker_GetTaxRates2OperationCompleted Is Nothing) Then
                Me.StockTaker_GetTaxRates2OperationCompleted = AddressOf Me.OnStockTaker_GetTaxRates2OperationCompleted
            End If
            ' Five arguments: company code, location, device ID, user, password.
            Me.InvokeAsync("StockTaker_GetTaxRates2", New Object() {szCompanyCode, szLocation, lDeviceID, szUser, szPass}, Me.StockTaker_GetTaxRates2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the tax-rate lookup.
        ''' </summary>
        Private Sub OnStockTaker_GetTaxRates2OperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing is subscribed.
            If (Not (Me.StockTaker_GetTaxRates2CompletedEvent) Is Nothing) Then
                ' Cast of the callback parameter to the library's completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the shared stock-data result inside Results.
                RaiseEvent StockTaker_GetTaxRates2Completed(Me, New StockTaker_GetTaxRates2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_GetCategories2", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetCategories2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String) As cStockTaker_GetStockDataResult
            ' Same five-argument shape as the tax-rate lookup; only the operation name differs.
            Dim results() As Object = Me.Invoke("StockTaker_GetCategories2", New Object() {szCompanyCode, szLocation, lDeviceID, szUser, szPass})
            ' Returns the shared stock-data result type.
            Return CType(results(0),cStockTaker_GetStockDataResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetCategories2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String)
            ' No user state is attached with this overload.
            Me.StockTaker_GetCategories2Async(szCompanyCode, szLocation, lDeviceID, szUser, szPass, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetCategories2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String, ByVal userState As Object)
            ' Category callback, created once per client instance.
            If (Me.StockTaker_GetCategories2OperationCompleted Is Nothing) Then
                Me.StockTaker_GetCategories2OperationCompleted = AddressOf Me.OnStockTaker_GetCategories2OperationCompleted
            End If
            ' The operation name string must match the name in the method's SOAP attribute,
            ' because Invoke finds the operation's metadata by that name.
            Me.InvokeAsync("StockTaker_GetCategories2", New Object() {szCompanyCode, szLocation, lDeviceID, szUser, szPass}, Me.StockTaker_GetCategories2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the category lookup.
        ''' </summary>
        Private Sub OnStockTaker_GetCategories2OperationCompleted(ByVal arg As Object)
            ' Dropped silently with no handler.
            If (Not (Me.StockTaker_GetCategories2CompletedEvent) Is Nothing) Then
                ' Unwraps the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed category event.
                RaiseEvent StockTaker_GetCategories2Completed(Me, New StockTaker_GetCategories2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_GetUnits2", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetUnits2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String) As cStockTaker_GetStockDataResult
            ' Units use the same five arguments and shared result type as the other lookups ending
            ' in 2.
            Dim results() As Object = Me.Invoke("StockTaker_GetUnits2", New Object() {szCompanyCode, szLocation, lDeviceID, szUser, szPass})
            ' Casts the first reply element.
            Return CType(results(0),cStockTaker_GetStockDataResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetUnits2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String)
            ' Forwards with Nothing as user state.
            Me.StockTaker_GetUnits2Async(szCompanyCode, szLocation, lDeviceID, szUser, szPass, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetUnits2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String, ByVal userState As Object)
            ' Unit callback is built on first async use.
            If (Me.StockTaker_GetUnits2OperationCompleted Is Nothing) Then
                Me.StockTaker_GetUnits2OperationCompleted = AddressOf Me.OnStockTaker_GetUnits2OperationCompleted
            End If
            ' Five arguments in signature order.
            Me.InvokeAsync("StockTaker_GetUnits2", New Object() {szCompanyCode, szLocation, lDeviceID, szUser, szPass}, Me.StockTaker_GetUnits2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the unit lookup.
        ''' </summary>
        Private Sub OnStockTaker_GetUnits2OperationCompleted(ByVal arg As Object)
            ' Nothing happens without subscribers.
            If (Not (Me.StockTaker_GetUnits2CompletedEvent) Is Nothing) Then
                ' Recovers the library completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed units event.
                RaiseEvent StockTaker_GetUnits2Completed(Me, New StockTaker_GetUnits2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_GetSubCategories2", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetSubCategories2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String) As cStockTaker_GetStockDataResult
            ' Sub-categories follow the same five-argument pattern.
            Dim results() As Object = Me.Invoke("StockTaker_GetSubCategories2", New Object() {szCompanyCode, szLocation, lDeviceID, szUser, szPass})
            ' Shared stock-data result type.
            Return CType(results(0),cStockTaker_GetStockDataResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetSubCategories2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String)
            ' No user state is passed.
            Me.StockTaker_GetSubCategories2Async(szCompanyCode, szLocation, lDeviceID, szUser, szPass, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetSubCategories2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String, ByVal userState As Object)
            ' Sub-category callback cached after first use.
            If (Me.StockTaker_GetSubCategories2OperationCompleted Is Nothing) Then
                Me.StockTaker_GetSubCategories2OperationCompleted = AddressOf Me.OnStockTaker_GetSubCategories2OperationCompleted
            End If
            ' Arguments in declared order.
            Me.InvokeAsync("StockTaker_GetSubCategories2", New Object() {szCompanyCode, szLocation, lDeviceID, szUser, szPass}, Me.StockTaker_GetSubCategories2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the sub-category lookup.
        ''' </summary>
        Private Sub OnStockTaker_GetSubCategories2OperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.StockTaker_GetSubCategories2CompletedEvent) Is Nothing) Then
                ' Unwraps the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed sub-category event.
                RaiseEvent StockTaker_GetSubCategories2Completed(Me, New StockTaker_GetSubCategories2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_GetLocations2", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetLocations2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String, ByVal szIP As String, ByVal szTillDesc As String) As cStockTaker_GetStockDataResult
            ' Unlike the other lookups ending in 2, locations also send szIP and szTillDesc,
            ' making seven arguments, with the two extra values last.
            Dim results() As Object = Me.Invoke("StockTaker_GetLocations2", New Object() {szCompanyCode, szLocation, lDeviceID, szUser, szPass, szIP, szTillDesc})
            ' Casts to the shared stock-data result.
            Return CType(results(0),cStockTaker_GetStockDataResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetLocations2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String, ByVal szIP As String, ByVal szTillDesc As String)
            ' Forwards seven values and a Nothing user state.
            Me.StockTaker_GetLocations2Async(szCompanyCode, szLocation, lDeviceID, szUser, szPass, szIP, szTillDesc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetLocations2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal szUser As String, ByVal szPass As String, ByVal szIP As String, ByVal szTillDesc As String, ByVal userState As Object)
            ' Location callback is created once.
            If (Me.StockTaker_GetLocations2OperationCompleted Is Nothing) Then
                Me.StockTaker_GetLocations2OperationCompleted = AddressOf Me.OnStockTaker_GetLocations2OperationCompleted
            End If
            ' Seven arguments in signature order.
            Me.InvokeAsync("StockTaker_GetLocations2", New Object() {szCompanyCode, szLocation, lDeviceID, szUser, szPass, szIP, szTillDesc}, Me.StockTaker_GetLocations2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the location lookup.
        ''' </summary>
        Private Sub OnStockTaker_GetLocations2OperationCompleted(ByVal arg As Object)
            ' No subscribers means the result is discarded.
            If (Not (Me.StockTaker_GetLocations2CompletedEvent) Is Nothing) Then
                ' Unwraps the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed location event.
                RaiseEvent StockTaker_GetLocations2Completed(Me, New StockTaker_GetLocations2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/StockTaker_GetSuppliers2", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StockTaker_GetSuppliers2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal szUser As String, ByVal szPass As String) As cStockTaker_GetStockDataResult
            ' Suppliers put a last time (day, month, year, hour, minute, second) between lDeviceID
            ' and the credentials, so szUser and szPass sit at positions 10 and 11 of the array
            ' instead of 4 and 5 as in the other lookups.
            Dim results() As Object = Me.Invoke("StockTaker_GetSuppliers2", New Object() {szCompanyCode, szLocation, lDeviceID, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, szUser, szPass})
            ' Casts to the shared stock-data result.
            Return CType(results(0),cStockTaker_GetStockDataResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetSuppliers2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal szUser As String, ByVal szPass As String)
            ' Forwards eleven values with no user state.
            Me.StockTaker_GetSuppliers2Async(szCompanyCode, szLocation, lDeviceID, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, szUser, szPass, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StockTaker_GetSuppliers2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal lDeviceID As Integer, ByVal iLastDay As Integer, ByVal iLastMonth As Integer, ByVal iLastYear As Integer, ByVal iLastHour As Integer, ByVal iLastMin As Integer, ByVal iLastSec As Integer, ByVal szUser As String, ByVal szPass As String, ByVal userState As Object)
            ' Supplier callback, created on first asynchronous use.
            If (Me.StockTaker_GetSuppliers2OperationCompleted Is Nothing) Then
                Me.StockTaker_GetSuppliers2OperationCompleted = AddressOf Me.OnStockTaker_GetSuppliers2OperationCompleted
            End If
            ' Eleven arguments in declared order; misplacing the credentials among the Integer
            ' time parts would still compile because the array is typed Object.
            Me.InvokeAsync("StockTaker_GetSuppliers2", New Object() {szCompanyCode, szLocation, lDeviceID, iLastDay, iLastMonth, iLastYear, iLastHour, iLastMin, iLastSec, szUser, szPass}, Me.StockTaker_GetSuppliers2OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
