' Client proxy for a table-reservation SOAP service. Each remote operation comes as a blocking
' call plus a pair of Async overloads. The blocking call goes through Invoke and casts the first
' result. The Async overloads go through InvokeAsync with a callback that is built once and cached
' in a field. That callback turns the base-class completion data into a typed Completed event for
' subscribers. The endpoint URL comes from application settings. The constructor and the shadowed
' Url and UseDefaultCredentials properties share a flag that decides whether a URL change may
' switch Windows default credentials off again.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkTableResWebService
    
    ''' <summary>
    ''' Each operation method carries a SoapDocumentMethod attribute that gives Invoke its SOAP
    ''' action and namespaces. Literal use with the Wrapped style puts the parameters inside an
    ''' element named after the operation, one child element per parameter name. Renaming a
    ''' parameter or reordering the object arrays therefore changes the request on the wire. Invoke
    ''' finds the operation by the exact method name string, so that string must match the method it
    ''' is called from.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PosLinkTableResServiceSoap", [Namespace]:="http://reservations.example/")>  _
    Public Class PosLinkTableResService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached completion callback for KeyGen. It stays Nothing until the first KeyGenAsync
        ''' call, then is reused for every later call; the fields below follow the same pattern for
        ''' their operations.
        ''' </summary>
        Private KeyGenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCashedOffTablesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetCheckInStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PopulateLiveResBookingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBookingInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLiveResBookingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PopulateALLLiveResBookingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller or the constructor has fixed the credential choice; the Url setter
        ''' checks it before turning default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The assignment goes through the shadowed Url property below, not straight to the
            ' base class.
            Me.Url = Global.SoapApis.My.MySettings.Default.PosLink_PosLinkTableResWebService_PosLinkTableResService
            ' For a localhost endpoint on port 1024 or above, default credentials are switched on
            ' as an automatic choice rather than an explicit one.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which marks the choice explicit, so the
                ' next line must come after it and clear the flag again.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint the credential setting counts as fixed, so later Url
                ' changes leave UseDefaultCredentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that a move away from a local endpoint can undo the automatic
        ''' credential choice made in the constructor.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when three things hold: the old URL is
                ' local, the credentials were never set explicitly, and the new URL is not local.
                ' For example, built against localhost on port 8080 and then pointed at a remote
                ' host, the proxy stops sending default credentials. Moving from one remote host
                ' to another changes nothing.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays false.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, true or false, marks the credentials as the
        ''' caller's choice; from then on the Url setter never overrides them.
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
        Public Event KeyGenCompleted As KeyGenCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCashedOffTablesCompleted As GetCashedOffTablesCompletedEventHandler
        
        '''<remarks/>
        Public Event SetCheckInStatusCompleted As SetCheckInStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event PopulateLiveResBookingsCompleted As PopulateLiveResBookingsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBookingInfoCompleted As GetBookingInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLiveResBookingsCompleted As GetLiveResBookingsCompletedEventHandler
        
        '''<remarks/>
        Public Event PopulateALLLiveResBookingsCompleted As PopulateALLLiveResBookingsCompletedEventHandler
        
        '''<remarks/>
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler
        
        '''<remarks/>
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reservations.example/KeyGen", RequestNamespace:="http://reservations.example/", ResponseNamespace:="http://reservations.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeyGen(ByVal szCode As String, ByVal szCompanyCode As String, ByVal szLocation As String) As String
            ' Blocks until the response arrives; a SOAP fault surfaces as a SoapException from
            ' Invoke. The returned array holds the operation's return value at index 0.
            Dim results() As Object = Me.Invoke("KeyGen", New Object() {szCode, szCompanyCode, szLocation})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KeyGenAsync(ByVal szCode As String, ByVal szCompanyCode As String, ByVal szLocation As String)
            ' Passes Nothing as the user state, which is then what CancelAsync and the completion
            ' event see for this call.
            Me.KeyGenAsync(szCode, szCompanyCode, szLocation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KeyGenAsync(ByVal szCode As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call only and kept for reuse.
            If (Me.KeyGenOperationCompleted Is Nothing) Then
                Me.KeyGenOperationCompleted = AddressOf Me.OnKeyGenOperationCompleted
            End If
            ' Returns at once. When the call finishes, the base class hands its
            ' InvokeCompletedEventArgs to the cached callback, together with the userState given
            ' here.
            Me.InvokeAsync("KeyGen", New Object() {szCode, szCompanyCode, szLocation}, Me.KeyGenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async KeyGen finishes. Errors and cancellation are not thrown here; they
        ''' travel inside the event arguments.
        ''' </summary>
        Private Sub OnKeyGenOperationCompleted(ByVal arg As Object)
            ' KeyGenCompletedEvent is the hidden delegate field behind the KeyGenCompleted event.
            ' If no handler is attached, the completion is dropped without raising anything.
            If (Not (Me.KeyGenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they stand into the typed
                ' argument object handed to subscribers.
                RaiseEvent KeyGenCompleted(Me, New KeyGenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reservations.example/GetCashedOffTables", RequestNamespace:="http://reservations.example/", ResponseNamespace:="http://reservations.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCashedOffTables(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eType As eNumCashedOffTablesType) As cGetCashedOffTablesResult
            ' Day, month and year travel as three separate integers and are not checked here. For
            ' example, 31 for the day with 2 for the month is still sent, and any rejection comes
            ' from the service.
            Dim results() As Object = Me.Invoke("GetCashedOffTables", New Object() {szKey, iDay, iMonth, iYear, eType})
            Return CType(results(0),cGetCashedOffTablesResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCashedOffTablesAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eType As eNumCashedOffTablesType)
            ' Convenience overload with no caller state.
            Me.GetCashedOffTablesAsync(szKey, iDay, iMonth, iYear, eType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCashedOffTablesAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eType As eNumCashedOffTablesType, ByVal userState As Object)
            ' Lazily creates and caches the completion callback, as for the other operations.
            If (Me.GetCashedOffTablesOperationCompleted Is Nothing) Then
                Me.GetCashedOffTablesOperationCompleted = AddressOf Me.OnGetCashedOffTablesOperationCompleted
            End If
            ' The argument order must match the parameter order of GetCashedOffTables, because the
            ' base class pairs these values with its parameters by position.
            Me.InvokeAsync("GetCashedOffTables", New Object() {szKey, iDay, iMonth, iYear, eType}, Me.GetCashedOffTablesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base completion data into GetCashedOffTablesCompletedEventArgs, but only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnGetCashedOffTablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCashedOffTablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCashedOffTablesCompleted(Me, New GetCashedOffTablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reservations.example/SetCheckInStatus", RequestNamespace:="http://reservations.example/", ResponseNamespace:="http://reservations.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetCheckInStatus(ByVal szKey As String, ByVal szBookingRef As String, ByVal lTableNo As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal eStatus As eCheckInStatus, ByVal lCashedOffTablesID As Long) As cSetCheckInStatusResult
            ' Ten values are sent in the order of the parameter list, with the business date split
            ' into day, month and year and the time into hour and minute. Swapping any two values
            ' of the same type would still compile but send the wrong data.
            Dim results() As Object = Me.Invoke("SetCheckInStatus", New Object() {szKey, szBookingRef, lTableNo, iBusDay, iBusMonth, iBusYear, iHour, iMin, eStatus, lCashedOffTablesID})
            Return CType(results(0),cSetCheckInStatusResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetCheckInStatusAsync(ByVal szKey As String, ByVal szBookingRef As String, ByVal lTableNo As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal eStatus As eCheckInStatus, ByVal lCashedOffTablesID As Long)
            ' Forwards with a Nothing user state.
            Me.SetCheckInStatusAsync(szKey, szBookingRef, lTableNo, iBusDay, iBusMonth, iBusYear, iHour, iMin, eStatus, lCashedOffTablesID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetCheckInStatusAsync(ByVal szKey As String, ByVal szBookingRef As String, ByVal lTableNo As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal eStatus As eCheckInStatus, ByVal lCashedOffTablesID As Long, ByVal userState As Object)
            If (Me.SetCheckInStatusOperationCompleted Is Nothing) Then
                Me.SetCheckInStatusOperationCompleted = AddressOf Me.OnSetCheckInStatusOperationCompleted
            End If
            ' Same ten values in the same order as the blocking call. A mismatch between the two
            ' would make the async path send different data.
            Me.InvokeAsync("SetCheckInStatus", New Object() {szKey, szBookingRef, lTableNo, iBusDay, iBusMonth, iBusYear, iHour, iMin, eStatus, lCashedOffTablesID}, Me.SetCheckInStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SetCheckInStatusCompleted only when it has subscribers.
        ''' </summary>
        Private Sub OnSetCheckInStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetCheckInStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetCheckInStatusCompleted(Me, New SetCheckInStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reservations.example/PopulateLiveResBookings", RequestNamespace:="http://reservations.example/", ResponseNamespace:="http://reservations.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PopulateLiveResBookings(ByVal szKey As String, ByVal iBusDayFrom As Integer, ByVal iBusMonthFrom As Integer, ByVal iBusYearFrom As Integer, ByVal iBusDayTo As Integer, ByVal iBusMonthTo As Integer, ByVal iBusYearTo As Integer, ByVal iDays As Integer) As cPopulateLiveResBookingsResult
            ' The range is sent as from and to dates, each split into day, month and year,
            ' followed by iDays. The client does not check that the from date precedes the to
            ' date.
            Dim results() As Object = Me.Invoke("PopulateLiveResBookings", New Object() {szKey, iBusDayFrom, iBusMonthFrom, iBusYearFrom, iBusDayTo, iBusMonthTo, iBusYearTo, iDays})
            Return CType(results(0),cPopulateLiveResBookingsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PopulateLiveResBookingsAsync(ByVal szKey As String, ByVal iBusDayFrom As Integer, ByVal iBusMonthFrom As Integer, ByVal iBusYearFrom As Integer, ByVal iBusDayTo As Integer, ByVal iBusMonthTo As Integer, ByVal iBusYearTo As Integer, ByVal iDays As Integer)
            ' Forwards with a Nothing user state.
            Me.PopulateLiveResBookingsAsync(szKey, iBusDayFrom, iBusMonthFrom, iBusYearFrom, iBusDayTo, iBusMonthTo, iBusYearTo, iDays, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateLiveResBookingsAsync(ByVal szKey As String, ByVal iBusDayFrom As Integer, ByVal iBusMonthFrom As Integer, ByVal iBusYearFrom As Integer, ByVal iBusDayTo As Integer, ByVal iBusMonthTo As Integer, ByVal iBusYearTo As Integer, ByVal iDays As Integer, ByVal userState As Object)
            If (Me.PopulateLiveResBookingsOperationCompleted Is Nothing) Then
                Me.PopulateLiveResBookingsOperationCompleted = AddressOf Me.OnPopulateLiveResBookingsOperationCompleted
            End If
            ' Starts the call and returns; the result arrives through
            ' OnPopulateLiveResBookingsOperationCompleted.
            Me.InvokeAsync("PopulateLiveResBookings", New Object() {szKey, iBusDayFrom, iBusMonthFrom, iBusYearFrom, iBusDayTo, iBusMonthTo, iBusYearTo, iDays}, Me.PopulateLiveResBookingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in PopulateLiveResBookingsCompletedEventArgs for any
        ''' subscribers.
        ''' </summary>
        Private Sub OnPopulateLiveResBookingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PopulateLiveResBookingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PopulateLiveResBookingsCompleted(Me, New PopulateLiveResBookingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reservations.example/GetBookingInfo", RequestNamespace:="http://reservations.example/", ResponseNamespace:="http://reservations.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBookingInfo(ByVal szKey As String, ByVal szBookingRef As String) As cGetBookingInfoResult
            ' Sends the key and the booking reference and casts the single returned value to
            ' cGetBookingInfoResult.
            Dim results() As Object = Me.Invoke("GetBookingInfo", New Object() {szKey, szBookingRef})
            Return CType(results(0),cGetBookingInfoResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBookingInfoAsync(ByVal szKey As String, ByVal szBookingRef As String)
            ' Forwards with a Nothing user state.
            Me.GetBookingInfoAsync(szKey, szBookingRef, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBookingInfoAsync(ByVal szKey As String, ByVal szBookingRef As String, ByVal userState As Object)
            If (Me.GetBookingInfoOperationCompleted Is Nothing) Then
                Me.GetBookingInfoOperationCompleted = AddressOf Me.OnGetBookingInfoOperationCompleted
            End If
            ' Callback creation and caching follow the same pattern as the other operations.
            Me.InvokeAsync("GetBookingInfo", New Object() {szKey, szBookingRef}, Me.GetBookingInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetBookingInfoCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetBookingInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBookingInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBookingInfoCompleted(Me, New GetBookingInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reservations.example/GetLiveResBookings", RequestNamespace:="http://reservations.example/", ResponseNamespace:="http://reservations.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLiveResBookings(ByVal szKey As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer) As cGetBookingsResult
            ' Takes one business date as day, month and year, unlike PopulateLiveResBookings,
            ' which takes a range.
            Dim results() As Object = Me.Invoke("GetLiveResBookings", New Object() {szKey, iBusDay, iBusMonth, iBusYear})
            Return CType(results(0),cGetBookingsResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLiveResBookingsAsync(ByVal szKey As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer)
            ' Forwards with a Nothing user state.
            Me.GetLiveResBookingsAsync(szKey, iBusDay, iBusMonth, iBusYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLiveResBookingsAsync(ByVal szKey As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal userState As Object)
            If (Me.GetLiveResBookingsOperationCompleted Is Nothing) Then
                Me.GetLiveResBookingsOperationCompleted = AddressOf Me.OnGetLiveResBookingsOperationCompleted
            End If
            ' The values are passed in the order key, day, month, year.
            Me.InvokeAsync("GetLiveResBookings", New Object() {szKey, iBusDay, iBusMonth, iBusYear}, Me.GetLiveResBookingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetLiveResBookingsCompleted for subscribers, carrying the cGetBookingsResult
        ''' inside Results.
        ''' </summary>
        Private Sub OnGetLiveResBookingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLiveResBookingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLiveResBookingsCompleted(Me, New GetLiveResBookingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reservations.example/PopulateALLLiveResBookings", RequestNamespace:="http://reservations.example/", ResponseNamespace:="http://reservations.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PopulateALLLiveResBookings(ByVal iBusDayFrom As Integer, ByVal iBusMonthFrom As Integer, ByVal iBusYearFrom As Integer, ByVal iBusDayTo As Integer, ByVal iBusMonthTo As Integer, ByVal iBusYearTo As Integer)
            ' Unlike the other operations this one sends no key and returns nothing, so the array
            ' from Invoke is discarded. Only a SoapException or a transport exception shows that
            ' it failed.
            Me.Invoke("PopulateALLLiveResBookings", New Object() {iBusDayFrom, iBusMonthFrom, iBusYearFrom, iBusDayTo, iBusMonthTo, iBusYearTo})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateALLLiveResBookingsAsync(ByVal iBusDayFrom As Integer, ByVal iBusMonthFrom As Integer, ByVal iBusYearFrom As Integer, ByVal iBusDayTo As Integer, ByVal iBusMonthTo As Integer, ByVal iBusYearTo As Integer)
            ' Forwards with a Nothing user state.
            Me.PopulateALLLiveResBookingsAsync(iBusDayFrom, iBusMonthFrom, iBusYearFrom, iBusDayTo, iBusMonthTo, iBusYearTo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateALLLiveResBookingsAsync(ByVal iBusDayFrom As Integer, ByVal iBusMonthFrom As Integer, ByVal iBusYearFrom As Integer, ByVal iBusDayTo As Integer, ByVal iBusMonthTo As Integer, ByVal iBusYearTo As Integer, ByVal userState As Object)
            If (Me.PopulateALLLiveResBookingsOperationCompleted Is Nothing) Then
                Me.PopulateALLLiveResBookingsOperationCompleted = AddressOf Me.OnPopulateALLLiveResBookingsOperationCompleted
            End If
            ' Six date parts, from-date first, the same order as the blocking call.
            Me.InvokeAsync("PopulateALLLiveResBookings", New Object() {iBusDayFrom, iBusMonthFrom, iBusYearFrom, iBusDayTo, iBusMonthTo, iBusYearTo}, Me.PopulateALLLiveResBookingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no return value, subscribers get a plain AsyncCompletedEventArgs holding only the
        ''' error, the cancel flag and the user state.
        ''' </summary>
        Private Sub OnPopulateALLLiveResBookingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PopulateALLLiveResBookingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PopulateALLLiveResBookingsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reservations.example/KeepAlive", RequestNamespace:="http://reservations.example/", ResponseNamespace:="http://reservations.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive() As Boolean
            ' New Object(-1) {} is a zero-length array, since the VB bound is the last index; the
            ' operation takes no parameters.
            Dim results() As Object = Me.Invoke("KeepAlive", New Object(-1) {})
            ' The Boolean reply is taken from index 0 of the results.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub KeepAliveAsync()
            ' Forwards with a Nothing user state.
            Me.KeepAliveAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub KeepAliveAsync(ByVal userState As Object)
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking call.
            Me.InvokeAsync("KeepAlive", New Object(-1) {}, Me.KeepAliveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises KeepAliveCompleted for subscribers.
        ''' </summary>
        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://reservations.example/ServiceTest", RequestNamespace:="http://reservations.example/", ResponseNamespace:="http://reservations.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szKey As String) As cServiceTestResult
            ' Sends only the key and casts the reply to cServiceTestResult.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szKey})
            Return CType(results(0),cServiceTestResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String)
            ' Forwards with a Nothing user state.
            Me.ServiceTestAsync(szKey, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String, ByVal userState As Object)
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            ' Starts the call and returns; completion goes through
            ' OnServiceTestOperationCompleted.
            Me.InvokeAsync("ServiceTest", New Object() {szKey}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ServiceTestCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local for the credential logic: the host must be
        ''' localhost, compared ignoring case, and the port must be 1024 or above. For example,
        ''' localhost on port 8080 gives true, while localhost on the default HTTP port 80 gives
        ''' false because the port is below 1024.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL, or one that is the String.Empty instance, returns false before any
            ' parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed string. Because the
            ' constructor and the Url setter both call this method, such a URL makes them throw.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
