' Wraps a remote room-service SOAP endpoint so the rest of the program can call its operations
' like local methods. Each operation has three parts. A blocking method packs its arguments into
' an object array and passes it to SoapHttpClientProtocol.Invoke, then casts the first returned
' element. Async overloads reuse a cached SendOrPostCallback, start the call through InvokeAsync,
' and on completion turn the base InvokeCompletedEventArgs into a typed argument object for a
' per-operation event. The endpoint comes from application settings. The shadowed Url and
' UseDefaultCredentials properties share one flag so that credentials switched on automatically
' for a localhost endpoint are switched off again when the URL moves elsewhere, unless a caller
' set them deliberately.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkRoomWebService
    
    ''' <summary>
    ''' Proxy class whose base, SoapHttpClientProtocol, does the HTTP transport, XML serialization
    ''' and async bookkeeping. Members here only name each operation, order its arguments and type
    ''' its results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PosLinkRoomServiceSoap", [Namespace]:="http://roomservice.example/")>  _
    Public Class PosLinkRoomService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion delegate per operation. Each starts as Nothing and is created on the
        ''' first async call of that operation, then reused for every later call instead of being
        ''' allocated again.
        ''' </summary>
        Private KeepAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckOutRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddRoomSettleMentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddRoomChargeBulkOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddRoomChargeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRoomAccountsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCheckedInRoomsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRoomInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the credential setting counts as the caller's choice. It stays False only
        ''' while default credentials were enabled automatically by the constructor for a localhost
        ''' URL. The Url setter reads it to decide whether it may undo that automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The order of steps here matters because both assignments below go through the shadowed
        ''' properties rather than the base ones.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter. At this point the base URL has not been set by
            ' this class, so the local-endpoint check in the setter does not apply and the value
            ' is simply stored. An unparseable setting value would throw from
            ' IsLocalFileSystemWebService here, during construction.
            Me.Url = My.MySettings.Default.PosLink_PosLinkRoomWebService_PosLinkRoomService
            ' For a localhost endpoint on port 1024 or above, default Windows credentials are
            ' turned on without the caller asking.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property also sets the explicit flag to True,
                ' which is why the next line has to run after this one.
                Me.UseDefaultCredentials = true
                ' Resets the flag that the previous line raised, marking the credential choice as
                ' automatic so that a later move to a remote URL can reverse it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint the current credential setting is treated as final, so a
                ' later URL change never alters it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so every change of endpoint passes through the credential check
        ''' below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old URL is local, credentials were not set
                ' by a caller, and the new URL is not local. For example, moving from localhost on
                ' port 8080 to a remote host turns default credentials off. Moving from one
                ' localhost port to another leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to the base property directly so the explicit flag stays False. If
                    ' the URL later returns to localhost, credentials are not re-enabled, because
                    ' only the constructor does that.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored whether or not credentials changed.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base property so that any assignment made by callers is remembered as
        ''' deliberate.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' After this, the Url setter never changes credentials again for the life of the
                ' object.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Completion events for the async overloads, one per operation. Each is raised only from
        ''' the matching private completion handler, with the caller's userState carried through.
        ''' </summary>
        Public Event KeepAliveCompleted As KeepAliveCompletedEventHandler
        
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler
        
        Public Event CheckOutRoomCompleted As CheckOutRoomCompletedEventHandler
        
        Public Event AddRoomSettleMentCompleted As AddRoomSettleMentCompletedEventHandler
        
        Public Event AddRoomChargeBulkCompleted As AddRoomChargeBulkCompletedEventHandler
        
        Public Event AddRoomChargeCompleted As AddRoomChargeCompletedEventHandler
        
        Public Event GetRoomAccountsCompleted As GetRoomAccountsCompletedEventHandler
        
        Public Event GetCheckedInRoomsCompleted As GetCheckedInRoomsCompletedEventHandler
        
        Public Event GetRoomInfoCompleted As GetRoomInfoCompletedEventHandler
        
        ''' <summary>
        ''' KeepAlive takes no parameters and returns a Boolean. The attribute sends it as a
        ''' document-literal wrapped message, so each argument becomes a child element named after
        ''' the parameter, inside an element named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://roomservice.example/KeepAlive", RequestNamespace:="http://roomservice.example/", ResponseNamespace:="http://roomservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive() As Boolean
            ' New Object(-1) {} is a zero-length array, which is how a call with no arguments is
            ' expressed to Invoke.
            Dim results() As Object = Me.Invoke("KeepAlive", New Object(-1) {})
            ' Invoke returns the response parts in order. Element 0 is the operation's return
            ' value, and it is unboxed here into a Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the call with no userState.
        ''' </summary>
        Public Overloads Sub KeepAliveAsync()
            Me.KeepAliveAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object is the token that CancelAsync later uses to find this particular
        ''' pending call.
        ''' </summary>
        Public Overloads Sub KeepAliveAsync(ByVal userState As Object)
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            Me.InvokeAsync("KeepAlive", New Object(-1) {}, Me.KeepAliveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. If nothing has subscribed, KeepAliveCompletedEvent (the
        ''' event's hidden backing field) is Nothing and the result is dropped without being
        ''' unpacked.
        ''' </summary>
        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' argument object. A failed or cancelled call therefore still raises the event,
                ' with its Error or Cancelled values set.
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ServiceTest sends a single string key and returns a cServiceTestResult. The pattern of a
        ''' blocking call, async overloads and completion handler matches KeepAlive, with the key
        ''' added as the only argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://roomservice.example/ServiceTest", RequestNamespace:="http://roomservice.example/", ResponseNamespace:="http://roomservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szKey As String) As cServiceTestResult
            ' The array order must match the method's parameter order, because Invoke maps array
            ' elements to the parameters of the SOAP method description by position.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szKey})
            Return CType(results(0),cServiceTestResult)
        End Function
        
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String)
            Me.ServiceTestAsync(szKey, Nothing)
        End Sub
        
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String, ByVal userState As Object)
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            Me.InvokeAsync("ServiceTest", New Object() {szKey}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CheckOutRoom passes the date and time as five separate integers (day, month, year, hour
        ''' and minute) rather than as one date value, followed by the site, booking and clerk
        ''' numbers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://roomservice.example/CheckOutRoom", RequestNamespace:="http://roomservice.example/", ResponseNamespace:="http://roomservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckOutRoom(ByVal szKey As String, ByVal iSiteID As Long, ByVal lBookingRef As Long, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer) As cCheckOutRoomResult
            ' Nine values are sent in signature order. Swapping any two same-typed integers, such
            ' as iDay and iMonth, would still compile but would send the wrong element values.
            Dim results() As Object = Me.Invoke("CheckOutRoom", New Object() {szKey, iSiteID, lBookingRef, iClerkID, iDay, iMonth, iYear, iHour, iMin})
            Return CType(results(0),cCheckOutRoomResult)
        End Function
        
        Public Overloads Sub CheckOutRoomAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lBookingRef As Long, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer)
            Me.CheckOutRoomAsync(szKey, iSiteID, lBookingRef, iClerkID, iDay, iMonth, iYear, iHour, iMin, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate set-up as the other operations. The argument array must stay
        ''' identical to the one built in the blocking CheckOutRoom method.
        ''' </summary>
        Public Overloads Sub CheckOutRoomAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lBookingRef As Long, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal userState As Object)
            If (Me.CheckOutRoomOperationCompleted Is Nothing) Then
                Me.CheckOutRoomOperationCompleted = AddressOf Me.OnCheckOutRoomOperationCompleted
            End If
            Me.InvokeAsync("CheckOutRoom", New Object() {szKey, iSiteID, lBookingRef, iClerkID, iDay, iMonth, iYear, iHour, iMin}, Me.CheckOutRoomOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckOutRoomOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckOutRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckOutRoomCompleted(Me, New CheckOutRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddRoomSettleMent records a settlement against a room and booking. It carries a Decimal
        ''' total, a media number with its description, and the same split date and time fields used
        ''' by CheckOutRoom.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://roomservice.example/AddRoomSettleMent", RequestNamespace:="http://roomservice.example/", ResponseNamespace:="http://roomservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddRoomSettleMent(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal dTotalVal As Decimal, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lMediaNo As Long, ByVal szMediaDesc As String) As cAddRoomSettleMentResult
            ' Thirteen values, in the exact order of the signature above.
            Dim results() As Object = Me.Invoke("AddRoomSettleMent", New Object() {szKey, iSiteID, lRoomNo, lBookingRef, dTotalVal, iClerkID, iDay, iMonth, iYear, iHour, iMin, lMediaNo, szMediaDesc})
            Return CType(results(0),cAddRoomSettleMentResult)
        End Function
        
        Public Overloads Sub AddRoomSettleMentAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal dTotalVal As Decimal, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lMediaNo As Long, ByVal szMediaDesc As String)
            Me.AddRoomSettleMentAsync(szKey, iSiteID, lRoomNo, lBookingRef, dTotalVal, iClerkID, iDay, iMonth, iYear, iHour, iMin, lMediaNo, szMediaDesc, Nothing)
        End Sub
        
        Public Overloads Sub AddRoomSettleMentAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal dTotalVal As Decimal, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lMediaNo As Long, ByVal szMediaDesc As String, ByVal userState As Object)
            If (Me.AddRoomSettleMentOperationCompleted Is Nothing) Then
                Me.AddRoomSettleMentOperationCompleted = AddressOf Me.OnAddRoomSettleMentOperationCompleted
            End If
            ' The argument list is repeated from the blocking version. A parameter added to one
            ' must be added to the other in the same position.
            Me.InvokeAsync("AddRoomSettleMent", New Object() {szKey, iSiteID, lRoomNo, lBookingRef, dTotalVal, iClerkID, iDay, iMonth, iYear, iHour, iMin, lMediaNo, szMediaDesc}, Me.AddRoomSettleMentOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddRoomSettleMentOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddRoomSettleMentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddRoomSettleMentCompleted(Me, New AddRoomSettleMentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddRoomChargeBulk sends a whole array of cRoomChargeItem in one request. Unlike the
        ''' single-item call, it has no hour or minute fields and takes the clerk ID as a Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://roomservice.example/AddRoomChargeBulk", RequestNamespace:="http://roomservice.example/", ResponseNamespace:="http://roomservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddRoomChargeBulk(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lClerkID As Long, ByVal arrItems() As cRoomChargeItem) As cAddRoomChargeBulkResult
            ' The item array is passed as one element of the argument array, so the serializer
            ' writes it as a nested list inside the request rather than as separate parameters.
            Dim results() As Object = Me.Invoke("AddRoomChargeBulk", New Object() {szKey, iSiteID, lRoomNo, lBookingRef, iDay, iMonth, iYear, lClerkID, arrItems})
            Return CType(results(0),cAddRoomChargeBulkResult)
        End Function
        
        Public Overloads Sub AddRoomChargeBulkAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lClerkID As Long, ByVal arrItems() As cRoomChargeItem)
            Me.AddRoomChargeBulkAsync(szKey, iSiteID, lRoomNo, lBookingRef, iDay, iMonth, iYear, lClerkID, arrItems, Nothing)
        End Sub
        
        Public Overloads Sub AddRoomChargeBulkAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lClerkID As Long, ByVal arrItems() As cRoomChargeItem, ByVal userState As Object)
            If (Me.AddRoomChargeBulkOperationCompleted Is Nothing) Then
                Me.AddRoomChargeBulkOperationCompleted = AddressOf Me.OnAddRoomChargeBulkOperationCompleted
            End If
            ' A Nothing arrItems is passed through as it is. How it is written into the message is
            ' left to the base serializer.
            Me.InvokeAsync("AddRoomChargeBulk", New Object() {szKey, iSiteID, lRoomNo, lBookingRef, iDay, iMonth, iYear, lClerkID, arrItems}, Me.AddRoomChargeBulkOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddRoomChargeBulkOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddRoomChargeBulkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddRoomChargeBulkCompleted(Me, New AddRoomChargeBulkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AddRoomCharge posts one item, taking 17 arguments: item type, offset, quantity,
        ''' description, Decimal total, clerk, split date and time, modifier and price level.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://roomservice.example/AddRoomCharge", RequestNamespace:="http://roomservice.example/", ResponseNamespace:="http://roomservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddRoomCharge(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal iItemType As Integer, ByVal lOffset As Long, ByVal iQty As Integer, ByVal szDescription As String, ByVal dTotalVal As Decimal, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iModifier As Integer, ByVal iPriceLevel As Integer) As cAddRoomChargeResult
            ' This is the longest argument array in the class, and positional order is the only
            ' thing linking each value to its parameter, so the order here must match the
            ' signature exactly.
            Dim results() As Object = Me.Invoke("AddRoomCharge", New Object() {szKey, iSiteID, lRoomNo, lBookingRef, iItemType, lOffset, iQty, szDescription, dTotalVal, iClerkID, iDay, iMonth, iYear, iHour, iMin, iModifier, iPriceLevel})
            Return CType(results(0),cAddRoomChargeResult)
        End Function
        
        Public Overloads Sub AddRoomChargeAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal iItemType As Integer, ByVal lOffset As Long, ByVal iQty As Integer, ByVal szDescription As String, ByVal dTotalVal As Decimal, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iModifier As Integer, ByVal iPriceLevel As Integer)
            Me.AddRoomChargeAsync(szKey, iSiteID, lRoomNo, lBookingRef, iItemType, lOffset, iQty, szDescription, dTotalVal, iClerkID, iDay, iMonth, iYear, iHour, iMin, iModifier, iPriceLevel, Nothing)
        End Sub
        
        Public Overloads Sub AddRoomChargeAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal iItemType As Integer, ByVal lOffset As Long, ByVal iQty As Integer, ByVal szDescription As String, ByVal dTotalVal As Decimal, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iModifier As Integer, ByVal iPriceLevel As Integer, ByVal userState As Object)
            If (Me.AddRoomChargeOperationCompleted Is Nothing) Then
                Me.AddRoomChargeOperationCompleted = AddressOf Me.OnAddRoomChargeOperationCompleted
            End If
            ' Mirrors the 17-value array of the blocking call. Both must be kept identical when
            ' the operation's signature changes.
            Me.InvokeAsync("AddRoomCharge", New Object() {szKey, iSiteID, lRoomNo, lBookingRef, iItemType, lOffset, iQty, szDescription, dTotalVal, iClerkID, iDay, iMonth, iYear, iHour, iMin, iModifier, iPriceLevel}, Me.AddRoomChargeOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddRoomChargeOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddRoomChargeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddRoomChargeCompleted(Me, New AddRoomChargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetRoomAccounts looks up accounts by site, room and booking. The Boolean bItemLevel flag
        ''' is sent to the service as it is; this code does not act on it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://roomservice.example/GetRoomAccounts", RequestNamespace:="http://roomservice.example/", ResponseNamespace:="http://roomservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoomAccounts(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal bItemLevel As Boolean, ByVal lBookingRef As Long) As cGetRoomAccountsResult
            ' The five arguments are boxed into the array in signature order. The Boolean and Long
            ' values travel as their XML schema types.
            Dim results() As Object = Me.Invoke("GetRoomAccounts", New Object() {szKey, iSiteID, lRoomNo, bItemLevel, lBookingRef})
            Return CType(results(0),cGetRoomAccountsResult)
        End Function
        
        Public Overloads Sub GetRoomAccountsAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal bItemLevel As Boolean, ByVal lBookingRef As Long)
            Me.GetRoomAccountsAsync(szKey, iSiteID, lRoomNo, bItemLevel, lBookingRef, Nothing)
        End Sub
        
        Public Overloads Sub GetRoomAccountsAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal bItemLevel As Boolean, ByVal lBookingRef As Long, ByVal userState As Object)
            If (Me.GetRoomAccountsOperationCompleted Is Nothing) Then
                Me.GetRoomAccountsOperationCompleted = AddressOf Me.OnGetRoomAccountsOperationCompleted
            End If
            Me.InvokeAsync("GetRoomAccounts", New Object() {szKey, iSiteID, lRoomNo, bItemLevel, lBookingRef}, Me.GetRoomAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRoomAccountsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRoomAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRoomAccountsCompleted(Me, New GetRoomAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetCheckedInRooms needs only the key and the site ID, making it one of the smallest
        ''' requests after KeepAlive.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://roomservice.example/GetCheckedInRooms", RequestNamespace:="http://roomservice.example/", ResponseNamespace:="http://roomservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCheckedInRooms(ByVal szKey As String, ByVal iSiteID As Long) As cGetCheckedInRoomsResult
            Dim results() As Object = Me.Invoke("GetCheckedInRooms", New Object() {szKey, iSiteID})
            Return CType(results(0),cGetCheckedInRoomsResult)
        End Function
        
        Public Overloads Sub GetCheckedInRoomsAsync(ByVal szKey As String, ByVal iSiteID As Long)
            Me.GetCheckedInRoomsAsync(szKey, iSiteID, Nothing)
        End Sub
        
        Public Overloads Sub GetCheckedInRoomsAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal userState As Object)
            If (Me.GetCheckedInRoomsOperationCompleted Is Nothing) Then
                Me.GetCheckedInRoomsOperationCompleted = AddressOf Me.OnGetCheckedInRoomsOperationCompleted
            End If
            ' Same cached-callback pattern. Concurrent calls share the one delegate and are told
            ' apart only by their userState.
            Me.InvokeAsync("GetCheckedInRooms", New Object() {szKey, iSiteID}, Me.GetCheckedInRoomsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCheckedInRoomsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCheckedInRoomsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCheckedInRoomsCompleted(Me, New GetCheckedInRoomsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetRoomInfo looks up one room by site and room number and returns a cGetRoomInfoResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://roomservice.example/GetRoomInfo", RequestNamespace:="http://roomservice.example/", ResponseNamespace:="http://roomservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoomInfo(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long) As cGetRoomInfoResult
            ' Three values, matching the signature order of key, site and room.
            Dim results() As Object = Me.Invoke("GetRoomInfo", New Object() {szKey, iSiteID, lRoomNo})
            Return CType(results(0),cGetRoomInfoResult)
        End Function
        
        Public Overloads Sub GetRoomInfoAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long)
            Me.GetRoomInfoAsync(szKey, iSiteID, lRoomNo, Nothing)
        End Sub
        
        Public Overloads Sub GetRoomInfoAsync(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal userState As Object)
            If (Me.GetRoomInfoOperationCompleted Is Nothing) Then
                Me.GetRoomInfoOperationCompleted = AddressOf Me.OnGetRoomInfoOperationCompleted
            End If
            Me.InvokeAsync("GetRoomInfo", New Object() {szKey, iSiteID, lRoomNo}, Me.GetRoomInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' As in the other handlers, the cast to InvokeCompletedEventArgs relies on InvokeAsync
        ''' always passing that type to its callback.
        ''' </summary>
        Private Sub OnGetRoomInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRoomInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRoomInfoCompleted(Me, New GetRoomInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the request to the base, which cancels the pending async call registered with the
        ''' same userState. The completion handler for that call then reports Cancelled in its event
        ''' arguments.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the URL's host is the text localhost (compared ignoring case) and
        ''' its port is 1024 or higher. Examples: localhost on port 8080 gives True. Localhost with
        ''' no port uses HTTP's default port 80 and gives False. A loopback IP address written as
        ''' digits gives False, because only the host text is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing or empty URL counts as not local and is kept away from the Uri
            ' constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException on relative or malformed text. That
            ' exception propagates out of the Url setter and out of the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
