' A SOAP client for nine remote operations covering room occupants, delegate lookup by name, room
' charges, bar posting, event and card checks, current events and occupants, and smart-card
' registration. Each operation comes as a blocking function that calls Invoke and casts the first
' result, plus a pair of Async overloads. The short Async overload forwards Nothing as userState;
' the long one starts InvokeAsync with a cached per-operation callback. That callback wraps the
' base InvokeCompletedEventArgs in the operation's typed event args and raises the matching
' Completed event. The endpoint comes from application settings, and the shadowed Url and
' UseDefaultCredentials properties share one flag. Through it, default credentials are switched on
' automatically only for a localhost endpoint on port 1024 or above, and dropped again when the
' URL leaves such an endpoint.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace KXEpos
    
    ''' <summary>
    ''' The binding name and namespace here, together with each method's SoapDocumentMethod
    ''' attribute (document/literal, wrapped parameters), decide the SOAPAction header and the
    ''' element names the base class writes into every request envelope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="KxEPOSSoap", [Namespace]:="http://kxonline.co.uk/webservices/")>  _
    Public Class KxEPOS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each OperationCompleted field stays Nothing until the first Async call of its operation.
        ''' It then holds the delegate to the private handler, so later calls reuse one delegate
        ''' instead of creating a new one each time.
        ''' </summary>
        Private CheckRoomOccupantOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FindDelegateByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddRoomChargeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EnableBarPostingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCurrentEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCurrentOccupantsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddSmartCardOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckCardOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True when the caller has assigned UseDefaultCredentials, or when the configured endpoint
        ''' was not local. False only while credentials were enabled automatically by the
        ''' constructor. The Url setter reads it to decide whether it may undo that automatic
        ''' choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The assignment runs through the shadowed Url setter below. A setting that is not an
            ' absolute URI makes the Uri constructor in IsLocalFileSystemWebService throw, so
            ' construction itself fails.
            Me.Url = My.MySettings.Default.EposApp_KXEpos_KxEPOS
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, not Overrides, so code holding this object through a base-class
        ''' reference sets the base Url directly and skips the credential reset below.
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
                ' The check above must run before this assignment, because it compares the old
                ' base URL with the incoming value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even False or the value already held, marks the setting as explicit.
        ''' From then on, the Url setter never changes credentials for this object.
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
        Public Event CheckRoomOccupantCompleted As CheckRoomOccupantCompletedEventHandler
        
        '''<remarks/>
        Public Event FindDelegateByNameCompleted As FindDelegateByNameCompletedEventHandler
        
        '''<remarks/>
        Public Event AddRoomChargeCompleted As AddRoomChargeCompletedEventHandler
        
        '''<remarks/>
        Public Event EnableBarPostingCompleted As EnableBarPostingCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckEventCompleted As CheckEventCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCurrentEventsCompleted As GetCurrentEventsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCurrentOccupantsCompleted As GetCurrentOccupantsCompletedEventHandler
        
        '''<remarks/>
        Public Event AddSmartCardCompleted As AddSmartCardCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckCardCompleted As CheckCardCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://kxonline.co.uk/webservices/CheckRoomOccupant", RequestNamespace:="http://kxonline.co.uk/webservices/", ResponseNamespace:="http://kxonline.co.uk/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckRoomOccupant(ByVal roomnumber As String, ByVal siteid As Integer, ByVal areaid As Integer) As BedroomOccupants
            ' Invoke matches the array to this method's parameters by position, so the order here
            ' must follow the signature. Element 0 is the deserialized return value. A SOAP fault
            ' or transport failure surfaces as an exception from Invoke, not as a returned value.
            Dim results() As Object = Me.Invoke("CheckRoomOccupant", New Object() {roomnumber, siteid, areaid})
            Return CType(results(0),BedroomOccupants)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckRoomOccupantAsync(ByVal roomnumber As String, ByVal siteid As Integer, ByVal areaid As Integer)
            ' Passing Nothing as userState means every call through this overload shares the same
            ' identity. The base class rejects a second outstanding call with the same userState,
            ' so concurrent calls need the four-argument overload with distinct state objects.
            Me.CheckRoomOccupantAsync(roomnumber, siteid, areaid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckRoomOccupantAsync(ByVal roomnumber As String, ByVal siteid As Integer, ByVal areaid As Integer, ByVal userState As Object)
            ' The delegate is created on first use and cached in the field. After that, this check
            ' only guards against repeating the assignment.
            If (Me.CheckRoomOccupantOperationCompleted Is Nothing) Then
                Me.CheckRoomOccupantOperationCompleted = AddressOf Me.OnCheckRoomOccupantOperationCompleted
            End If
            ' Returns at once. When the reply, fault or cancellation arrives, the base class posts
            ' the cached callback through the synchronization context captured at this call. On a
            ' UI thread, the Completed event is therefore raised on that thread.
            Me.InvokeAsync("CheckRoomOccupant", New Object() {roomnumber, siteid, areaid}, Me.CheckRoomOccupantOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckRoomOccupantOperationCompleted(ByVal arg As Object)
            ' The implicit event backing field is Nothing while no handler is attached. In that
            ' case the completion is dropped without building event args, and any error from the
            ' call goes unobserved.
            If (Not (Me.CheckRoomOccupantCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied through unchanged. Handlers
                ' must check Error and Cancelled before using the result, because a failed call
                ' has no valid Results.
                RaiseEvent CheckRoomOccupantCompleted(Me, New CheckRoomOccupantCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://kxonline.co.uk/webservices/FindDelegateByName", RequestNamespace:="http://kxonline.co.uk/webservices/", ResponseNamespace:="http://kxonline.co.uk/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindDelegateByName(ByVal name As String, ByVal siteid As Integer, ByVal areaid As Integer) As BedroomOccupants
            ' Same call shape as CheckRoomOccupant and the same BedroomOccupants return type, but
            ' the first argument is a name rather than a room number, still scoped by siteid and
            ' areaid.
            Dim results() As Object = Me.Invoke("FindDelegateByName", New Object() {name, siteid, areaid})
            Return CType(results(0),BedroomOccupants)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FindDelegateByNameAsync(ByVal name As String, ByVal siteid As Integer, ByVal areaid As Integer)
            Me.FindDelegateByNameAsync(name, siteid, areaid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FindDelegateByNameAsync(ByVal name As String, ByVal siteid As Integer, ByVal areaid As Integer, ByVal userState As Object)
            ' Lazily caches the completion delegate for this operation only; each operation keeps
            ' its own field so handlers never cross between operations.
            If (Me.FindDelegateByNameOperationCompleted Is Nothing) Then
                Me.FindDelegateByNameOperationCompleted = AddressOf Me.OnFindDelegateByNameOperationCompleted
            End If
            ' The argument array order (name, siteid, areaid) must match the synchronous
            ' FindDelegateByName signature, because the base class serializes by the metadata of
            ' that method.
            Me.InvokeAsync("FindDelegateByName", New Object() {name, siteid, areaid}, Me.FindDelegateByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindDelegateByNameOperationCompleted(ByVal arg As Object)
            ' Skips raising when FindDelegateByNameCompleted has no subscribers, as in the other
            ' handlers.
            If (Not (Me.FindDelegateByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindDelegateByNameCompleted(Me, New FindDelegateByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://kxonline.co.uk/webservices/AddRoomCharge", RequestNamespace:="http://kxonline.co.uk/webservices/", ResponseNamespace:="http://kxonline.co.uk/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddRoomCharge(ByVal personid As Integer, ByVal eventmoduleid As Integer, ByVal chargeid As String, ByVal chargedescription As String, ByVal chargeamount As Double, ByVal chargedate As Date) As KxResult
            ' Six arguments in signature order. chargeamount (Double) and chargedate (Date) are
            ' written with their XML schema formats by the serializer. The KxResult returned is
            ' the server's answer to the charge, and Nothing comes back as Nothing.
            Dim results() As Object = Me.Invoke("AddRoomCharge", New Object() {personid, eventmoduleid, chargeid, chargedescription, chargeamount, chargedate})
            Return CType(results(0),KxResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddRoomChargeAsync(ByVal personid As Integer, ByVal eventmoduleid As Integer, ByVal chargeid As String, ByVal chargedescription As String, ByVal chargeamount As Double, ByVal chargedate As Date)
            ' Forwards Nothing as userState; the single-outstanding-call limit described for
            ' CheckRoomOccupantAsync applies here too.
            Me.AddRoomChargeAsync(personid, eventmoduleid, chargeid, chargedescription, chargeamount, chargedate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddRoomChargeAsync(ByVal personid As Integer, ByVal eventmoduleid As Integer, ByVal chargeid As String, ByVal chargedescription As String, ByVal chargeamount As Double, ByVal chargedate As Date, ByVal userState As Object)
            If (Me.AddRoomChargeOperationCompleted Is Nothing) Then
                Me.AddRoomChargeOperationCompleted = AddressOf Me.OnAddRoomChargeOperationCompleted
            End If
            ' Same six values in the same order as the blocking call. Reordering them here alone
            ' would send mismatched values to the service.
            Me.InvokeAsync("AddRoomCharge", New Object() {personid, eventmoduleid, chargeid, chargedescription, chargeamount, chargedate}, Me.AddRoomChargeOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddRoomChargeOperationCompleted(ByVal arg As Object)
            ' With no subscriber to AddRoomChargeCompleted, the outcome of the charge, including
            ' any error, is not reported to anyone.
            If (Not (Me.AddRoomChargeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddRoomChargeCompleted(Me, New AddRoomChargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://kxonline.co.uk/webservices/EnableBarPosting", RequestNamespace:="http://kxonline.co.uk/webservices/", ResponseNamespace:="http://kxonline.co.uk/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EnableBarPosting(ByVal personID As Integer, ByVal eventModuleID As Integer) As KxResult
            ' Takes only the person and event-module identifiers and returns a KxResult like
            ' AddRoomCharge.
            Dim results() As Object = Me.Invoke("EnableBarPosting", New Object() {personID, eventModuleID})
            Return CType(results(0),KxResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EnableBarPostingAsync(ByVal personID As Integer, ByVal eventModuleID As Integer)
            Me.EnableBarPostingAsync(personID, eventModuleID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EnableBarPostingAsync(ByVal personID As Integer, ByVal eventModuleID As Integer, ByVal userState As Object)
            ' Cached delegate, created once per client instance.
            If (Me.EnableBarPostingOperationCompleted Is Nothing) Then
                Me.EnableBarPostingOperationCompleted = AddressOf Me.OnEnableBarPostingOperationCompleted
            End If
            ' The argument order personID, eventModuleID mirrors EnableBarPosting.
            Me.InvokeAsync("EnableBarPosting", New Object() {personID, eventModuleID}, Me.EnableBarPostingOperationCompleted, userState)
        End Sub
        
        Private Sub OnEnableBarPostingOperationCompleted(ByVal arg As Object)
            ' Raises only when a handler is attached.
            If (Not (Me.EnableBarPostingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EnableBarPostingCompleted(Me, New EnableBarPostingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://kxonline.co.uk/webservices/CheckEvent", RequestNamespace:="http://kxonline.co.uk/webservices/", ResponseNamespace:="http://kxonline.co.uk/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckEvent(ByVal eventID As Integer) As EventAccount
            ' One identifier in, one EventAccount out. CheckCard below has the same shape but
            ' takes a card identifier.
            Dim results() As Object = Me.Invoke("CheckEvent", New Object() {eventID})
            Return CType(results(0),EventAccount)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckEventAsync(ByVal eventID As Integer)
            Me.CheckEventAsync(eventID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckEventAsync(ByVal eventID As Integer, ByVal userState As Object)
            ' Lazily creates and caches the completion delegate for CheckEvent.
            If (Me.CheckEventOperationCompleted Is Nothing) Then
                Me.CheckEventOperationCompleted = AddressOf Me.OnCheckEventOperationCompleted
            End If
            ' userState travels unchanged to the CheckEventCompleted handler and is also the key
            ' that CancelAsync uses.
            Me.InvokeAsync("CheckEvent", New Object() {eventID}, Me.CheckEventOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckEventOperationCompleted(ByVal arg As Object)
            ' Skips event-args construction when no handler is attached.
            If (Not (Me.CheckEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckEventCompleted(Me, New CheckEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://kxonline.co.uk/webservices/GetCurrentEvents", RequestNamespace:="http://kxonline.co.uk/webservices/", ResponseNamespace:="http://kxonline.co.uk/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentEvents(ByVal siteID As Integer, ByVal areaID As Integer) As BedroomOccupants
            ' Returns the same BedroomOccupants type as the occupant lookups, filtered only by
            ' site and area.
            Dim results() As Object = Me.Invoke("GetCurrentEvents", New Object() {siteID, areaID})
            Return CType(results(0),BedroomOccupants)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCurrentEventsAsync(ByVal siteID As Integer, ByVal areaID As Integer)
            Me.GetCurrentEventsAsync(siteID, areaID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCurrentEventsAsync(ByVal siteID As Integer, ByVal areaID As Integer, ByVal userState As Object)
            ' Cached per-operation delegate, as in the other Async overloads.
            If (Me.GetCurrentEventsOperationCompleted Is Nothing) Then
                Me.GetCurrentEventsOperationCompleted = AddressOf Me.OnGetCurrentEventsOperationCompleted
            End If
            ' Site comes before area, matching the blocking call.
            Me.InvokeAsync("GetCurrentEvents", New Object() {siteID, areaID}, Me.GetCurrentEventsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentEventsOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event and no error reporting.
            If (Not (Me.GetCurrentEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentEventsCompleted(Me, New GetCurrentEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://kxonline.co.uk/webservices/GetCurrentOccupants", RequestNamespace:="http://kxonline.co.uk/webservices/", ResponseNamespace:="http://kxonline.co.uk/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentOccupants(ByVal siteID As Integer, ByVal areaID As Integer) As BedroomOccupants
            ' Identical in shape to GetCurrentEvents; only the operation name sent to the service
            ' differs.
            Dim results() As Object = Me.Invoke("GetCurrentOccupants", New Object() {siteID, areaID})
            Return CType(results(0),BedroomOccupants)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCurrentOccupantsAsync(ByVal siteID As Integer, ByVal areaID As Integer)
            Me.GetCurrentOccupantsAsync(siteID, areaID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCurrentOccupantsAsync(ByVal siteID As Integer, ByVal areaID As Integer, ByVal userState As Object)
            ' Lazily creates the delegate for GetCurrentOccupants.
            If (Me.GetCurrentOccupantsOperationCompleted Is Nothing) Then
                Me.GetCurrentOccupantsOperationCompleted = AddressOf Me.OnGetCurrentOccupantsOperationCompleted
            End If
            ' Arguments stay in the same order as the blocking call.
            Me.InvokeAsync("GetCurrentOccupants", New Object() {siteID, areaID}, Me.GetCurrentOccupantsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentOccupantsOperationCompleted(ByVal arg As Object)
            ' Raises only when GetCurrentOccupantsCompleted has handlers.
            If (Not (Me.GetCurrentOccupantsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCurrentOccupantsCompleted(Me, New GetCurrentOccupantsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://kxonline.co.uk/webservices/AddSmartCard", RequestNamespace:="http://kxonline.co.uk/webservices/", ResponseNamespace:="http://kxonline.co.uk/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddSmartCard(ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal company As String, ByVal department As String, ByVal cardID As Integer, ByVal eventID As Integer) As KxResult
            ' Seven arguments, five strings then cardID and eventID, serialized by position in
            ' this order. The KxResult returned reports the server's outcome of registering the
            ' card.
            Dim results() As Object = Me.Invoke("AddSmartCard", New Object() {title, forename, surname, company, department, cardID, eventID})
            Return CType(results(0),KxResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddSmartCardAsync(ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal company As String, ByVal department As String, ByVal cardID As Integer, ByVal eventID As Integer)
            Me.AddSmartCardAsync(title, forename, surname, company, department, cardID, eventID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddSmartCardAsync(ByVal title As String, ByVal forename As String, ByVal surname As String, ByVal company As String, ByVal department As String, ByVal cardID As Integer, ByVal eventID As Integer, ByVal userState As Object)
            ' Caches the AddSmartCard completion delegate on first use.
            If (Me.AddSmartCardOperationCompleted Is Nothing) Then
                Me.AddSmartCardOperationCompleted = AddressOf Me.OnAddSmartCardOperationCompleted
            End If
            ' The same seven values in the same order; the trailing userState is not sent to the
            ' service and only identifies the call locally.
            Me.InvokeAsync("AddSmartCard", New Object() {title, forename, surname, company, department, cardID, eventID}, Me.AddSmartCardOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddSmartCardOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.AddSmartCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddSmartCardCompleted(Me, New AddSmartCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://kxonline.co.uk/webservices/CheckCard", RequestNamespace:="http://kxonline.co.uk/webservices/", ResponseNamespace:="http://kxonline.co.uk/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckCard(ByVal cardID As Integer) As EventAccount
            ' Card-keyed counterpart of CheckEvent, returning an EventAccount.
            Dim results() As Object = Me.Invoke("CheckCard", New Object() {cardID})
            Return CType(results(0),EventAccount)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckCardAsync(ByVal cardID As Integer)
            Me.CheckCardAsync(cardID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckCardAsync(ByVal cardID As Integer, ByVal userState As Object)
            ' Lazily creates the CheckCard completion delegate.
            If (Me.CheckCardOperationCompleted Is Nothing) Then
                Me.CheckCardOperationCompleted = AddressOf Me.OnCheckCardOperationCompleted
            End If
            ' Posts completion to the captured synchronization context, as the other Async methods
            ' do.
            Me.InvokeAsync("CheckCard", New Object() {cardID}, Me.CheckCardOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckCardOperationCompleted(ByVal arg As Object)
            ' Raises CheckCardCompleted only when someone subscribes.
            If (Not (Me.CheckCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckCardCompleted(Me, New CheckCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Makes the base cancellation public. It cancels the outstanding call started with
            ' this exact userState, and that operation's handler then sees Cancelled set to True.
            ' Calls started with Nothing are all addressed by Nothing.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and String.Empty return False before any parsing happens.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for a relative or malformed address, so any caller
            ' passing such a URL fails here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
