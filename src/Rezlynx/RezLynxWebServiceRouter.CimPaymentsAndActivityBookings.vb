' Synchronous and event-based asynchronous client calls to a remote SOAP service, covering account
' updates, transactions, payments and their allocation, configuration lookups, offline reports,
' sync data and diary or activity bookings. Each operation follows one pattern. A synchronous
' function passes its arguments in declared order to Invoke and casts the reply array. A short
' Async overload forwards with a Nothing userState, and the full Async overload lazily stores a
' completion delegate and calls InvokeAsync. A private handler then turns the framework's
' completion arguments into a typed event. The attributes on each synchronous function decide how
' both its synchronous and asynchronous forms are serialized, and each stored delegate is shared
' by every call of its operation on one instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx

    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Document/literal wrapped binding: the request body is one element named after the
        ''' operation in the given namespace, with one child element per parameter. InvokeAsync
        ''' looks this attribute up by the operation name too, so editing it changes both call
        ''' forms.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cim_UpdateAccount", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cim_UpdateAccount(ByVal SessionID As String, ByVal AccountRef As String, ByVal Name As String, ByVal LinkedProfileType As CIMLinkedProfileType, ByVal LinkedToProfileValue As String, ByVal AddressType As CIMAddressType, ByVal Street As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal AccountRegistrationNumber As String, ByVal TelNo As String, ByVal FaxNo1 As String, ByVal FaxNo2 As String, ByVal Email As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PaymentDays As System.Nullable(Of Integer), ByVal Notes As String, ByVal StudentID As String) As cResponse
            ' Invoke matches this array to the method's parameters by position, so its order must
            ' stay identical to the signature. PaymentDays is marked IsNullable, so Nothing is
            ' written as an element flagged xsi:nil rather than left out. A SOAP fault or HTTP
            ' failure surfaces as an exception thrown from this call, not as a cResponse.
            Dim results() As Object = Me.Invoke("cim_UpdateAccount", New Object() {SessionID, AccountRef, Name, LinkedProfileType, LinkedToProfileValue, AddressType, Street, AddressLine1, AddressLine2, Area, Town, County, Country, Postcode, AccountRegistrationNumber, TelNo, FaxNo1, FaxNo2, Email, PaymentDays, Notes, StudentID})
            ' results(0) is the wrapped reply's return element; with no ByRef parameters nothing
            ' else is read. If the reply lacks that element, CType of Nothing yields Nothing, so
            ' callers should test the result before using it.
            Return CType(results(0),cResponse)
        End Function

        ''' <summary>
        ''' Forwards with a Nothing userState; its argument order must match the full overload and
        ''' the synchronous function parameter for parameter.
        ''' </summary>
        Public Overloads Sub cim_UpdateAccountAsync(ByVal SessionID As String, ByVal AccountRef As String, ByVal Name As String, ByVal LinkedProfileType As CIMLinkedProfileType, ByVal LinkedToProfileValue As String, ByVal AddressType As CIMAddressType, ByVal Street As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal AccountRegistrationNumber As String, ByVal TelNo As String, ByVal FaxNo1 As String, ByVal FaxNo2 As String, ByVal Email As String, ByVal PaymentDays As System.Nullable(Of Integer), ByVal Notes As String, ByVal StudentID As String)
            Me.cim_UpdateAccountAsync(SessionID, AccountRef, Name, LinkedProfileType, LinkedToProfileValue, AddressType, Street, AddressLine1, AddressLine2, Area, Town, County, Country, Postcode, AccountRegistrationNumber, TelNo, FaxNo1, FaxNo2, Email, PaymentDays, Notes, StudentID, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the call without blocking; the outcome arrives only through the
        ''' cim_UpdateAccountCompleted event, so a handler must be attached before the reply comes
        ''' back or it is lost. userState is handed back in the event arguments and is what
        ''' CancelAsync matches on.
        ''' </summary>
        Public Overloads Sub cim_UpdateAccountAsync(ByVal SessionID As String, ByVal AccountRef As String, ByVal Name As String, ByVal LinkedProfileType As CIMLinkedProfileType, ByVal LinkedToProfileValue As String, ByVal AddressType As CIMAddressType, ByVal Street As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal AccountRegistrationNumber As String, ByVal TelNo As String, ByVal FaxNo1 As String, ByVal FaxNo2 As String, ByVal Email As String, ByVal PaymentDays As System.Nullable(Of Integer), ByVal Notes As String, ByVal StudentID As String, ByVal userState As Object)
            ' The completion delegate is created on first use and then reused by every later
            ' asynchronous call of this operation on the instance, instead of allocating a new one
            ' per call.
            If (Me.cim_UpdateAccountOperationCompleted Is Nothing) Then
                Me.cim_UpdateAccountOperationCompleted = AddressOf Me.Oncim_UpdateAccountOperationCompleted
            End If
            ' InvokeAsync serializes with the metadata of the synchronous cim_UpdateAccount, so
            ' PaymentDays gets the same nullable handling here even though this overload lacks the
            ' attribute.
            Me.InvokeAsync("cim_UpdateAccount", New Object() {SessionID, AccountRef, Name, LinkedProfileType, LinkedToProfileValue, AddressType, Street, AddressLine1, AddressLine2, Area, Town, County, Country, Postcode, AccountRegistrationNumber, TelNo, FaxNo1, FaxNo2, Email, PaymentDays, Notes, StudentID}, Me.cim_UpdateAccountOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Callback passed to InvokeAsync; it receives the framework's InvokeCompletedEventArgs
        ''' boxed as Object and re-raises them as the typed completion event.
        ''' </summary>
        Private Sub Oncim_UpdateAccountOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is Nothing while no handler is attached, in which case
            ' the reply, including any error, is discarded silently.
            If (Not (Me.cim_UpdateAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged; when Error is
                ' set the results cannot be relied on, so handlers should check Error first.
                RaiseEvent cim_UpdateAccountCompleted(Me, New cim_UpdateAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cim_GetTransactions", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cim_GetTransactions(ByVal SessionID As String, ByVal AccountRef As String, ByVal DocumentRef As String, ByRef transactions As CIMTransactions) As cResponse
            ' transactions is sent in the request as well as read back, because it is ByRef;
            ' passing Nothing leaves that element out of the request body.
            Dim results() As Object = Me.Invoke("cim_GetTransactions", New Object() {SessionID, AccountRef, DocumentRef, transactions})
            ' A ByRef parameter's new value follows the return value in the reply array, so
            ' results(1) overwrites the caller's variable; e.g. a reply of {response, list} sets
            ' transactions to list and returns response.
            transactions = CType(results(1),CIMTransactions)
            Return CType(results(0),cResponse)
        End Function

        ''' <summary>
        ''' Here transactions is ByVal, so the caller's variable is never updated; the returned
        ''' transactions reach handlers only through the completed event's arguments.
        ''' </summary>
        Public Overloads Sub cim_GetTransactionsAsync(ByVal SessionID As String, ByVal AccountRef As String, ByVal DocumentRef As String, ByVal transactions As CIMTransactions)
            Me.cim_GetTransactionsAsync(SessionID, AccountRef, DocumentRef, transactions, Nothing)
        End Sub

        ''' <summary>
        ''' Several calls can be outstanding at once; they share the one stored delegate and are
        ''' told apart in the handler only by userState.
        ''' </summary>
        Public Overloads Sub cim_GetTransactionsAsync(ByVal SessionID As String, ByVal AccountRef As String, ByVal DocumentRef As String, ByVal transactions As CIMTransactions, ByVal userState As Object)
            If (Me.cim_GetTransactionsOperationCompleted Is Nothing) Then
                Me.cim_GetTransactionsOperationCompleted = AddressOf Me.Oncim_GetTransactionsOperationCompleted
            End If
            ' The transactions value is sent exactly as in the synchronous call, so the server
            ' sees the same request shape from both forms.
            Me.InvokeAsync("cim_GetTransactions", New Object() {SessionID, AccountRef, DocumentRef, transactions}, Me.cim_GetTransactionsOperationCompleted, userState)
        End Sub

        Private Sub Oncim_GetTransactionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.cim_GetTransactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results keeps the same layout the synchronous function reads: the
                ' cResponse at index 0 and the transactions at index 1.
                RaiseEvent cim_GetTransactionsCompleted(Me, New cim_GetTransactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SoapHeaderAttribute sends the class member named AuthenticationContextValue as a SOAP
        ''' header on this request. This operation takes no SessionID, so any caller context travels
        ''' only in that header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cim_GetUnallocatedCredits", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cim_GetUnallocatedCredits(ByVal accountRef As String) As CIMTransaction()
            ' Only the account reference goes in the body; the header is added by the framework
            ' from the attribute, not from this array.
            Dim results() As Object = Me.Invoke("cim_GetUnallocatedCredits", New Object() {accountRef})
            ' The reply is an array of CIMTransaction; a reply with no element gives Nothing
            ' rather than an empty array, so test for Nothing before iterating.
            Return CType(results(0),CIMTransaction())
        End Function

        Public Overloads Sub cim_GetUnallocatedCreditsAsync(ByVal accountRef As String)
            Me.cim_GetUnallocatedCreditsAsync(accountRef, Nothing)
        End Sub

        ''' <summary>
        ''' The header attribute on the synchronous function also governs this call, because
        ''' InvokeAsync resolves the operation by name and reads its attributes.
        ''' </summary>
        Public Overloads Sub cim_GetUnallocatedCreditsAsync(ByVal accountRef As String, ByVal userState As Object)
            If (Me.cim_GetUnallocatedCreditsOperationCompleted Is Nothing) Then
                Me.cim_GetUnallocatedCreditsOperationCompleted = AddressOf Me.Oncim_GetUnallocatedCreditsOperationCompleted
            End If
            Me.InvokeAsync("cim_GetUnallocatedCredits", New Object() {accountRef}, Me.cim_GetUnallocatedCreditsOperationCompleted, userState)
        End Sub

        Private Sub Oncim_GetUnallocatedCreditsOperationCompleted(ByVal arg As Object)
            If (Not (Me.cim_GetUnallocatedCreditsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler's result is the CIMTransaction array, not a cResponse, since this
                ' operation returns the array directly.
                RaiseEvent cim_GetUnallocatedCreditsCompleted(Me, New cim_GetUnallocatedCreditsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Value is a Decimal and ForDate a Date, serialized as xsd:decimal and xsd:dateTime.
        ''' Allocate and Invoices travel together, and the server decides how the flag and the list
        ''' interact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cim_AddPayment", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cim_AddPayment(ByVal SessionID As String, ByVal AccountRef As String, ByVal PaymentCode As String, ByVal Value As Decimal, ByVal Description As String, ByVal ForDate As Date, ByVal Allocate As Boolean, ByVal Invoices() As AllocateInvoiceDetails) As cResponse
            ' Invoices has no XmlElementAttribute, so it is written as one Invoices wrapper
            ' element holding one child per AllocateInvoiceDetails; Nothing leaves the element
            ' out.
            Dim results() As Object = Me.Invoke("cim_AddPayment", New Object() {SessionID, AccountRef, PaymentCode, Value, Description, ForDate, Allocate, Invoices})
            ' Only a cResponse comes back; any record of the created payment has to be fetched
            ' separately, for example via cim_GetTransactions.
            Return CType(results(0),cResponse)
        End Function

        Public Overloads Sub cim_AddPaymentAsync(ByVal SessionID As String, ByVal AccountRef As String, ByVal PaymentCode As String, ByVal Value As Decimal, ByVal Description As String, ByVal ForDate As Date, ByVal Allocate As Boolean, ByVal Invoices() As AllocateInvoiceDetails)
            Me.cim_AddPaymentAsync(SessionID, AccountRef, PaymentCode, Value, Description, ForDate, Allocate, Invoices, Nothing)
        End Sub

        ''' <summary>
        ''' Same lazy delegate setup as the other operations; the argument array below must keep the
        ''' synchronous signature's order, with Invoices last.
        ''' </summary>
        Public Overloads Sub cim_AddPaymentAsync(ByVal SessionID As String, ByVal AccountRef As String, ByVal PaymentCode As String, ByVal Value As Decimal, ByVal Description As String, ByVal ForDate As Date, ByVal Allocate As Boolean, ByVal Invoices() As AllocateInvoiceDetails, ByVal userState As Object)
            If (Me.cim_AddPaymentOperationCompleted Is Nothing) Then
                Me.cim_AddPaymentOperationCompleted = AddressOf Me.Oncim_AddPaymentOperationCompleted
            End If
            Me.InvokeAsync("cim_AddPayment", New Object() {SessionID, AccountRef, PaymentCode, Value, Description, ForDate, Allocate, Invoices}, Me.cim_AddPaymentOperationCompleted, userState)
        End Sub

        Private Sub Oncim_AddPaymentOperationCompleted(ByVal arg As Object)
            If (Not (Me.cim_AddPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive only the cResponse for the payment, under the same Error and
                ' Cancelled rules as the other completion events.
                RaiseEvent cim_AddPaymentCompleted(Me, New cim_AddPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Header-authenticated like cim_GetUnallocatedCredits: AuthenticationContextValue goes in
        ''' the SOAP header in place of a SessionID argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cim_RetrievePayableInvoices", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cim_RetrievePayableInvoices(ByVal accountRef As String) As CIMInvoice()
            Dim results() As Object = Me.Invoke("cim_RetrievePayableInvoices", New Object() {accountRef})
            ' Returns the invoices as a CIMInvoice array, or Nothing if the reply carries no
            ' element for it.
            Return CType(results(0),CIMInvoice())
        End Function

        Public Overloads Sub cim_RetrievePayableInvoicesAsync(ByVal accountRef As String)
            Me.cim_RetrievePayableInvoicesAsync(accountRef, Nothing)
        End Sub

        ''' <summary>
        ''' The header from AuthenticationContextValue applies to this asynchronous form too, since
        ''' the synchronous method's attributes are used.
        ''' </summary>
        Public Overloads Sub cim_RetrievePayableInvoicesAsync(ByVal accountRef As String, ByVal userState As Object)
            If (Me.cim_RetrievePayableInvoicesOperationCompleted Is Nothing) Then
                Me.cim_RetrievePayableInvoicesOperationCompleted = AddressOf Me.Oncim_RetrievePayableInvoicesOperationCompleted
            End If
            Me.InvokeAsync("cim_RetrievePayableInvoices", New Object() {accountRef}, Me.cim_RetrievePayableInvoicesOperationCompleted, userState)
        End Sub

        Private Sub Oncim_RetrievePayableInvoicesOperationCompleted(ByVal arg As Object)
            If (Not (Me.cim_RetrievePayableInvoicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cim_RetrievePayableInvoicesCompleted(Me, New cim_RetrievePayableInvoicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes a whole CIMTransaction plus the invoices to allocate against, and returns an
        ''' AllocatePaymentWebResponse rather than a cResponse, so callers read the outcome from
        ''' that type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/cim_AllocateExistingPayment", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cim_AllocateExistingPayment(ByVal transaction As CIMTransaction, ByVal invoices() As AllocateInvoiceDetails) As AllocatePaymentWebResponse
            ' The transaction object is serialized in full, so every field it holds is sent, not
            ' just an identifier.
            Dim results() As Object = Me.Invoke("cim_AllocateExistingPayment", New Object() {transaction, invoices})
            Return CType(results(0),AllocatePaymentWebResponse)
        End Function

        Public Overloads Sub cim_AllocateExistingPaymentAsync(ByVal transaction As CIMTransaction, ByVal invoices() As AllocateInvoiceDetails)
            Me.cim_AllocateExistingPaymentAsync(transaction, invoices, Nothing)
        End Sub

        Public Overloads Sub cim_AllocateExistingPaymentAsync(ByVal transaction As CIMTransaction, ByVal invoices() As AllocateInvoiceDetails, ByVal userState As Object)
            If (Me.cim_AllocateExistingPaymentOperationCompleted Is Nothing) Then
                Me.cim_AllocateExistingPaymentOperationCompleted = AddressOf Me.Oncim_AllocateExistingPaymentOperationCompleted
            End If
            ' The argument array mirrors the synchronous call exactly, transaction first and
            ' invoices second.
            Me.InvokeAsync("cim_AllocateExistingPayment", New Object() {transaction, invoices}, Me.cim_AllocateExistingPaymentOperationCompleted, userState)
        End Sub

        Private Sub Oncim_AllocateExistingPaymentOperationCompleted(ByVal arg As Object)
            If (Not (Me.cim_AllocateExistingPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args wrap the same Results array, with the
                ' AllocatePaymentWebResponse at index 0.
                RaiseEvent cim_AllocateExistingPaymentCompleted(Me, New cim_AllocateExistingPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' MediaCodeList is an in and out parameter, handled like transactions in
        ''' cim_GetTransactions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscfg_GetMediaCodes", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmscfg_GetMediaCodes(ByVal SessionID As String, ByRef MediaCodeList As MediaCodes) As cResponse
            Dim results() As Object = Me.Invoke("pmscfg_GetMediaCodes", New Object() {SessionID, MediaCodeList})
            ' results(1) replaces the caller's list with the server's; a reply lacking that
            ' element sets MediaCodeList to Nothing even when a list was passed in.
            MediaCodeList = CType(results(1),MediaCodes)
            Return CType(results(0),cResponse)
        End Function

        ''' <summary>
        ''' MediaCodeList is ByVal here, so the refreshed list comes back only in the event
        ''' arguments, never in the caller's variable.
        ''' </summary>
        Public Overloads Sub pmscfg_GetMediaCodesAsync(ByVal SessionID As String, ByVal MediaCodeList As MediaCodes)
            Me.pmscfg_GetMediaCodesAsync(SessionID, MediaCodeList, Nothing)
        End Sub

        Public Overloads Sub pmscfg_GetMediaCodesAsync(ByVal SessionID As String, ByVal MediaCodeList As MediaCodes, ByVal userState As Object)
            If (Me.pmscfg_GetMediaCodesOperationCompleted Is Nothing) Then
                Me.pmscfg_GetMediaCodesOperationCompleted = AddressOf Me.Onpmscfg_GetMediaCodesOperationCompleted
            End If
            ' The list passed in is still sent in the request, just as the synchronous form sends
            ' it.
            Me.InvokeAsync("pmscfg_GetMediaCodes", New Object() {SessionID, MediaCodeList}, Me.pmscfg_GetMediaCodesOperationCompleted, userState)
        End Sub

        Private Sub Onpmscfg_GetMediaCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmscfg_GetMediaCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmscfg_GetMediaCodesCompleted(Me, New pmscfg_GetMediaCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Header-authenticated and without a SessionID; systemArea is the only body argument, sent
        ''' as a string exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscfg_GetAttributeConfiguration", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmscfg_GetAttributeConfiguration(ByVal systemArea As String) As GetAttributeConfigurationResponse
            Dim results() As Object = Me.Invoke("pmscfg_GetAttributeConfiguration", New Object() {systemArea})
            ' The whole reply is one GetAttributeConfigurationResponse, so any status and
            ' configuration data are read from that object.
            Return CType(results(0),GetAttributeConfigurationResponse)
        End Function

        Public Overloads Sub pmscfg_GetAttributeConfigurationAsync(ByVal systemArea As String)
            Me.pmscfg_GetAttributeConfigurationAsync(systemArea, Nothing)
        End Sub

        Public Overloads Sub pmscfg_GetAttributeConfigurationAsync(ByVal systemArea As String, ByVal userState As Object)
            If (Me.pmscfg_GetAttributeConfigurationOperationCompleted Is Nothing) Then
                Me.pmscfg_GetAttributeConfigurationOperationCompleted = AddressOf Me.Onpmscfg_GetAttributeConfigurationOperationCompleted
            End If
            ' Same lazy delegate and header handling as the other header-authenticated
            ' asynchronous calls.
            Me.InvokeAsync("pmscfg_GetAttributeConfiguration", New Object() {systemArea}, Me.pmscfg_GetAttributeConfigurationOperationCompleted, userState)
        End Sub

        Private Sub Onpmscfg_GetAttributeConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmscfg_GetAttributeConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmscfg_GetAttributeConfigurationCompleted(Me, New pmscfg_GetAttributeConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Header-authenticated; the two Boolean flags and allSites go as separate elements, so any
        ''' combination, including both formats at once, can be requested.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsrpt_GetOfflineReports", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsrpt_GetOfflineReports(ByVal includeCsv As Boolean, ByVal includePdf As Boolean, ByVal version As String, ByVal allSites As Boolean) As OfflineReportSite()
            ' Argument order must match the signature: includeCsv, includePdf, version, allSites;
            ' swapping the two format flags here would silently swap the formats requested.
            Dim results() As Object = Me.Invoke("pmsrpt_GetOfflineReports", New Object() {includeCsv, includePdf, version, allSites})
            ' Returns an OfflineReportSite array, or Nothing when the reply has no element.
            Return CType(results(0),OfflineReportSite())
        End Function

        Public Overloads Sub pmsrpt_GetOfflineReportsAsync(ByVal includeCsv As Boolean, ByVal includePdf As Boolean, ByVal version As String, ByVal allSites As Boolean)
            Me.pmsrpt_GetOfflineReportsAsync(includeCsv, includePdf, version, allSites, Nothing)
        End Sub

        Public Overloads Sub pmsrpt_GetOfflineReportsAsync(ByVal includeCsv As Boolean, ByVal includePdf As Boolean, ByVal version As String, ByVal allSites As Boolean, ByVal userState As Object)
            If (Me.pmsrpt_GetOfflineReportsOperationCompleted Is Nothing) Then
                Me.pmsrpt_GetOfflineReportsOperationCompleted = AddressOf Me.Onpmsrpt_GetOfflineReportsOperationCompleted
            End If
            ' The four values are sent exactly as in the synchronous call, so both forms request
            ' the same report set.
            Me.InvokeAsync("pmsrpt_GetOfflineReports", New Object() {includeCsv, includePdf, version, allSites}, Me.pmsrpt_GetOfflineReportsOperationCompleted, userState)
        End Sub

        Private Sub Onpmsrpt_GetOfflineReportsOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsrpt_GetOfflineReportsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsrpt_GetOfflineReportsCompleted(Me, New pmsrpt_GetOfflineReportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetFinPeriods", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetFinPeriods(ByVal SessionID As String, ByVal AfterKeyId As Integer, <System.Xml.Serialization.XmlElementAttribute("AfterKeyIds")> ByVal AfterKeyIds() As Integer, ByRef FinPeriodList As FinPeriodItems) As cResponse
            ' AfterKeyIds carries XmlElementAttribute, so the array is written as repeated sibling
            ' AfterKeyIds elements with no wrapper. For example, {3, 7} becomes two AfterKeyIds
            ' elements holding 3 and 7, unlike Invoices in cim_AddPayment, which is wrapped. The
            ' single AfterKeyId is sent as its own element.
            Dim results() As Object = Me.Invoke("sync_GetFinPeriods", New Object() {SessionID, AfterKeyId, AfterKeyIds, FinPeriodList})
            ' The period list returned at index 1 replaces the caller's FinPeriodList, following
            ' the same ByRef rule as the other sync and lookup calls.
            FinPeriodList = CType(results(1),FinPeriodItems)
            Return CType(results(0),cResponse)
        End Function

        ''' <summary>
        ''' This overload has no XmlElementAttribute on AfterKeyIds, yet the array is still sent
        ''' unwrapped, because serialization follows the synchronous method's parameters.
        ''' </summary>
        Public Overloads Sub sync_GetFinPeriodsAsync(ByVal SessionID As String, ByVal AfterKeyId As Integer, ByVal AfterKeyIds() As Integer, ByVal FinPeriodList As FinPeriodItems)
            Me.sync_GetFinPeriodsAsync(SessionID, AfterKeyId, AfterKeyIds, FinPeriodList, Nothing)
        End Sub

        Public Overloads Sub sync_GetFinPeriodsAsync(ByVal SessionID As String, ByVal AfterKeyId As Integer, ByVal AfterKeyIds() As Integer, ByVal FinPeriodList As FinPeriodItems, ByVal userState As Object)
            If (Me.sync_GetFinPeriodsOperationCompleted Is Nothing) Then
                Me.sync_GetFinPeriodsOperationCompleted = AddressOf Me.Onsync_GetFinPeriodsOperationCompleted
            End If
            ' The FinPeriodList passed in is sent in the request even though only the reply's
            ' copy, delivered through the event, is meaningful to the caller.
            Me.InvokeAsync("sync_GetFinPeriods", New Object() {SessionID, AfterKeyId, AfterKeyIds, FinPeriodList}, Me.sync_GetFinPeriodsOperationCompleted, userState)
        End Sub

        Private Sub Onsync_GetFinPeriodsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetFinPeriodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetFinPeriodsCompleted(Me, New sync_GetFinPeriodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/sync_GetOrgSites", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sync_GetOrgSites(ByVal SessionID As String, ByRef OrgSiteList As OrgSiteItems) As cResponse
            ' OrgSiteList is sent and then read back, the same in and out handling as
            ' MediaCodeList in pmscfg_GetMediaCodes.
            Dim results() As Object = Me.Invoke("sync_GetOrgSites", New Object() {SessionID, OrgSiteList})
            ' The caller's OrgSiteList becomes whatever the reply holds at index 1, Nothing
            ' included.
            OrgSiteList = CType(results(1),OrgSiteItems)
            Return CType(results(0),cResponse)
        End Function

        Public Overloads Sub sync_GetOrgSitesAsync(ByVal SessionID As String, ByVal OrgSiteList As OrgSiteItems)
            Me.sync_GetOrgSitesAsync(SessionID, OrgSiteList, Nothing)
        End Sub

        Public Overloads Sub sync_GetOrgSitesAsync(ByVal SessionID As String, ByVal OrgSiteList As OrgSiteItems, ByVal userState As Object)
            If (Me.sync_GetOrgSitesOperationCompleted Is Nothing) Then
                Me.sync_GetOrgSitesOperationCompleted = AddressOf Me.Onsync_GetOrgSitesOperationCompleted
            End If
            ' The site list reaches handlers only through the event arguments, since this overload
            ' takes OrgSiteList ByVal.
            Me.InvokeAsync("sync_GetOrgSites", New Object() {SessionID, OrgSiteList}, Me.sync_GetOrgSitesOperationCompleted, userState)
        End Sub

        Private Sub Onsync_GetOrgSitesOperationCompleted(ByVal arg As Object)
            If (Not (Me.sync_GetOrgSitesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sync_GetOrgSitesCompleted(Me, New sync_GetOrgSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_CreateResDiaryBooking", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsres_CreateResDiaryBooking(ByVal SessionID As String, ByVal BookingList As ResDiaryBookings) As cResponse
            ' BookingList is send-only; the reply carries just the cResponse at results(0), with
            ' no out value to read back.
            Dim results() As Object = Me.Invoke("pmsres_CreateResDiaryBooking", New Object() {SessionID, BookingList})
            Return CType(results(0),cResponse)
        End Function

        Public Overloads Sub pmsres_CreateResDiaryBookingAsync(ByVal SessionID As String, ByVal BookingList As ResDiaryBookings)
            Me.pmsres_CreateResDiaryBookingAsync(SessionID, BookingList, Nothing)
        End Sub

        Public Overloads Sub pmsres_CreateResDiaryBookingAsync(ByVal SessionID As String, ByVal BookingList As ResDiaryBookings, ByVal userState As Object)
            If (Me.pmsres_CreateResDiaryBookingOperationCompleted Is Nothing) Then
                Me.pmsres_CreateResDiaryBookingOperationCompleted = AddressOf Me.Onpmsres_CreateResDiaryBookingOperationCompleted
            End If
            ' Completion is reported through pmsres_CreateResDiaryBookingCompleted, and only if a
            ' handler is attached when the reply arrives.
            Me.InvokeAsync("pmsres_CreateResDiaryBooking", New Object() {SessionID, BookingList}, Me.pmsres_CreateResDiaryBookingOperationCompleted, userState)
        End Sub

        Private Sub Onpmsres_CreateResDiaryBookingOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsres_CreateResDiaryBookingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsres_CreateResDiaryBookingCompleted(Me, New pmsres_CreateResDiaryBookingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsres_CreateZonalActivityBooking", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsres_CreateZonalActivityBooking(ByVal SessionID As String, ByVal BookingList As ResZonalBookings) As cResponse
            ' Same shape as pmsres_CreateResDiaryBooking but with ResZonalBookings as the list
            ' type and its own SOAP action, so the two calls are not interchangeable.
            Dim results() As Object = Me.Invoke("pmsres_CreateZonalActivityBooking", New Object() {SessionID, BookingList})
            Return CType(results(0),cResponse)
        End Function

        Public Overloads Sub pmsres_CreateZonalActivityBookingAsync(ByVal SessionID As String, ByVal BookingList As ResZonalBookings)
            Me.pmsres_CreateZonalActivityBookingAsync(SessionID, BookingList, Nothing)
        End Sub

        ''' <summary>
        ''' The stored delegate points at Onpmsres_CreateZonalActivityBookingOperationCompleted and
        ''' is created only on the first asynchronous call.
        ''' </summary>
        Public Overloads Sub pmsres_CreateZonalActivityBookingAsync(ByVal SessionID As String, ByVal BookingList As ResZonalBookings, ByVal userState As Object)
            If (Me.pmsres_CreateZonalActivityBookingOperationCompleted Is Nothing) Then
                Me.pmsres_CreateZonalActivityBookingOperationCompleted = AddressOf Me.Onpmsres_CreateZonalActivityBookingOperationCompleted
            End If
            ' Sends the SessionID and bookings in the same order as the synchronous function, with
            ' the outcome delivered through the stored completion delegate.
            Me.InvokeAsync("pmsres_CreateZonalActivityBooking", New Object() {SessionID, BookingList}, Me.pmsres_CreateZonalActivityBookingOperationCompleted, userState)
        End Sub

    End Class

End Namespace
