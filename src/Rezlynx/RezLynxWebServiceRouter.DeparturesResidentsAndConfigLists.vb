' Exposes a group of SOAP operations on the partial client class, each as a blocking call plus two
' event-based asynchronous overloads. The blocking call passes the operation name and an argument
' array to the base class's Invoke. Invoke sends a document/literal wrapped request and returns an
' object array: element 0 becomes the cResponse result, and element 1, when present, is copied
' into the ByRef output parameter. The asynchronous overloads create one completion delegate per
' operation on first use, keep it in a per-instance field and hand it to InvokeAsync. The matching
' private handler raises the operation's Completed event only when a handler is attached.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx

    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Runs when the base class finishes an InvokeAsync call that was given this handler. It
        ''' repackages the generic completion data into the operation-specific event args type. If
        ''' nothing is subscribed, the result, any error and the cancellation flag are discarded
        ''' without a trace.
        ''' </summary>
        Private Sub Onpmsint_GetAverageOccupancyOperationCompleted(ByVal arg As Object)
            ' In VB, Not binds more loosely than Is, so this reads as Not (event field Is
            ' Nothing). It tests whether any handler is attached to the Completed event, not a
            ' negation of the field itself.
            If (Not (Me.pmsint_GetAverageOccupancyCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here. The cast is
                ' needed because the callback delegate is typed to take a plain Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. On a SOAP fault
                ' or a transport failure, Error is set instead of an exception being thrown, so
                ' subscribers must check it before they read the results.
                RaiseEvent pmsint_GetAverageOccupancyCompleted(Me, New pmsint_GetAverageOccupancyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The action URI and namespaces must match what the service expects. With the Wrapped
        ''' style, the parameter names below become the child element names inside the request
        ''' element, so renaming a parameter changes the wire format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetAverageRoomRate", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsint_GetAverageRoomRate(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByRef AverageRoomRate As Decimal) As cResponse
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' equal the method name exactly. The array must list the arguments in signature order.
            ' AverageRoomRate is sent too, carrying whatever value the caller passed in.
            Dim results() As Object = Me.Invoke("pmsint_GetAverageRoomRate", New Object() {SessionID, CreatedMinFilter, CreatedMaxFilter, AverageRoomRate})
            ' Element 1 holds the returned rate. If the response leaves it empty, converting
            ' Nothing to Decimal gives 0, so the caller cannot tell a missing value from a true
            ' zero rate.
            AverageRoomRate = CType(results(1), Decimal)
            ' The status object is read only after the output has been written back. A cast
            ' failure here would therefore still leave AverageRoomRate already updated.
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' This overload passes Nothing as userState. AverageRoomRate is taken ByVal, so the
        ''' caller's variable is never updated; the returned rate is available only through the
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub pmsint_GetAverageRoomRateAsync(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByVal AverageRoomRate As Decimal)
            Me.pmsint_GetAverageRoomRateAsync(SessionID, CreatedMinFilter, CreatedMaxFilter, AverageRoomRate, Nothing)
        End Sub

        ''' <summary>
        ''' A non-null userState identifies the operation for the base class's CancelAsync. Passing
        ''' the same userState object to two calls that are still running at once makes InvokeAsync
        ''' throw.
        ''' </summary>
        Public Overloads Sub pmsint_GetAverageRoomRateAsync(ByVal SessionID As String, ByVal CreatedMinFilter As Date, ByVal CreatedMaxFilter As Date, ByVal AverageRoomRate As Decimal, ByVal userState As Object)
            ' The delegate is created only once per client instance and then reused, so repeated
            ' calls do not allocate a new callback each time.
            If (Me.pmsint_GetAverageRoomRateOperationCompleted Is Nothing) Then
                Me.pmsint_GetAverageRoomRateOperationCompleted = AddressOf Me.Onpmsint_GetAverageRoomRateOperationCompleted
            End If
            ' This returns immediately. The handler runs later through the base class's async
            ' operation, on the synchronization context captured when this call was made.
            Me.InvokeAsync("pmsint_GetAverageRoomRate", New Object() {SessionID, CreatedMinFilter, CreatedMaxFilter, AverageRoomRate}, Me.pmsint_GetAverageRoomRateOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern as the other completion handlers,
        ''' specialised for the average room rate results.
        ''' </summary>
        Private Sub Onpmsint_GetAverageRoomRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsint_GetAverageRoomRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetAverageRoomRateCompleted(Me, New pmsint_GetAverageRoomRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Here the output is a single cpmsint_GetDepartures object rather than an array or a
        ''' scalar.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetDepartures", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsint_GetDepartures(ByVal SessionID As String, ByVal DepartureDate As Date, ByRef GetDepartures As cpmsint_GetDepartures) As cResponse
            ' DepartureDate is serialized as an xs:dateTime value. A Date with no time part is
            ' sent with a midnight time component.
            Dim results() As Object = Me.Invoke("pmsint_GetDepartures", New Object() {SessionID, DepartureDate, GetDepartures})
            ' For this reference type, CType on Nothing yields Nothing. If the response has no
            ' element 1 value, GetDepartures ends up as Nothing rather than keeping the object the
            ' caller passed in.
            GetDepartures = CType(results(1), cpmsint_GetDepartures)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' This overload has no userState, so this particular call cannot be singled out later by
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub pmsint_GetDeparturesAsync(ByVal SessionID As String, ByVal DepartureDate As Date, ByVal GetDepartures As cpmsint_GetDepartures)
            Me.pmsint_GetDeparturesAsync(SessionID, DepartureDate, GetDepartures, Nothing)
        End Sub

        ''' <summary>
        ''' The GetDepartures object passed here is serialized into the request only. The result
        ''' arrives only through pmsint_GetDeparturesCompleted.
        ''' </summary>
        Public Overloads Sub pmsint_GetDeparturesAsync(ByVal SessionID As String, ByVal DepartureDate As Date, ByVal GetDepartures As cpmsint_GetDepartures, ByVal userState As Object)
            If (Me.pmsint_GetDeparturesOperationCompleted Is Nothing) Then
                Me.pmsint_GetDeparturesOperationCompleted = AddressOf Me.Onpmsint_GetDeparturesOperationCompleted
            End If
            ' Uses the same lazily assigned callback field as the other operations. The handler is
            ' bound to this client instance, so it must be raised on the same object that started
            ' the call.
            Me.InvokeAsync("pmsint_GetDepartures", New Object() {SessionID, DepartureDate, GetDepartures}, Me.pmsint_GetDeparturesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern, specialised for the departures
        ''' results.
        ''' </summary>
        Private Sub Onpmsint_GetDeparturesOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsint_GetDeparturesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetDeparturesCompleted(Me, New pmsint_GetDeparturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This is the only operation in this file whose output is an array, and it is the only one
        ''' whose action name uses the pmsfoh prefix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsfoh_GetDeparturesExtended", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsfoh_GetDeparturesExtended(ByVal SessionID As String, ByVal DepartureDate As Date, ByVal ProfileAttribute As String, ByRef GetDeparturesListExtended() As ReservationDepartureItemExtended) As cResponse
            ' The caller's current array is sent as the fourth wrapped element. A caller that only
            ' wants output can pass Nothing.
            Dim results() As Object = Me.Invoke("pmsfoh_GetDeparturesExtended", New Object() {SessionID, DepartureDate, ProfileAttribute, GetDeparturesListExtended})
            ' The whole array reference is replaced, never merged into the caller's array. An
            ' empty list in the response gives an empty array, while an absent element gives
            ' Nothing.
            GetDeparturesListExtended = CType(results(1), ReservationDepartureItemExtended())
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' ProfileAttribute is passed through unchanged as a string element. This overload passes
        ''' Nothing for userState.
        ''' </summary>
        Public Overloads Sub pmsfoh_GetDeparturesExtendedAsync(ByVal SessionID As String, ByVal DepartureDate As Date, ByVal ProfileAttribute As String, ByVal GetDeparturesListExtended() As ReservationDepartureItemExtended)
            Me.pmsfoh_GetDeparturesExtendedAsync(SessionID, DepartureDate, ProfileAttribute, GetDeparturesListExtended, Nothing)
        End Sub

        ''' <summary>
        ''' As in the synchronous version, the array argument is serialized into the request, but it
        ''' is ByVal here, so it is not written back.
        ''' </summary>
        Public Overloads Sub pmsfoh_GetDeparturesExtendedAsync(ByVal SessionID As String, ByVal DepartureDate As Date, ByVal ProfileAttribute As String, ByVal GetDeparturesListExtended() As ReservationDepartureItemExtended, ByVal userState As Object)
            If (Me.pmsfoh_GetDeparturesExtendedOperationCompleted Is Nothing) Then
                Me.pmsfoh_GetDeparturesExtendedOperationCompleted = AddressOf Me.Onpmsfoh_GetDeparturesExtendedOperationCompleted
            End If
            ' The argument order here must match pmsfoh_GetDeparturesExtended's signature, because
            ' the base class maps the array onto that method's parameter metadata.
            Me.InvokeAsync("pmsfoh_GetDeparturesExtended", New Object() {SessionID, DepartureDate, ProfileAttribute, GetDeparturesListExtended}, Me.pmsfoh_GetDeparturesExtendedOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern, specialised for the extended
        ''' departures results.
        ''' </summary>
        Private Sub Onpmsfoh_GetDeparturesExtendedOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsfoh_GetDeparturesExtendedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsfoh_GetDeparturesExtendedCompleted(Me, New pmsfoh_GetDeparturesExtendedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' IsNullable:=True makes an empty FromDate, ToDate or BookingType go out as an element
        ''' marked xsi:nil rather than being left out. For example, FromDate = Nothing with ToDate
        ''' set still sends both elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetResidents", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsint_GetResidents(ByVal SessionID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal FromDate As System.Nullable(Of Date), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal ToDate As System.Nullable(Of Date), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal BookingType As System.Nullable(Of enm_ResRoom_BookType), ByRef GetResidents As cpmsint_GetResidents) As cResponse
            ' The Nullable values are boxed into the array, so an empty one becomes Nothing in the
            ' array, and the serializer turns that into a nil element.
            Dim results() As Object = Me.Invoke("pmsint_GetResidents", New Object() {SessionID, FromDate, ToDate, BookingType, GetResidents})
            ' cpmsint_GetResidents is replaced by the deserialized response object, or by Nothing
            ' if the response leaves element 1 empty.
            GetResidents = CType(results(1), cpmsint_GetResidents)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' The asynchronous signature keeps the Nullable parameter types, but the parameter list
        ''' has no XmlElement attributes. Serialization follows the attributed synchronous method,
        ''' because that method is the one named in InvokeAsync.
        ''' </summary>
        Public Overloads Sub pmsint_GetResidentsAsync(ByVal SessionID As String, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As System.Nullable(Of Date), ByVal BookingType As System.Nullable(Of enm_ResRoom_BookType), ByVal GetResidents As cpmsint_GetResidents)
            Me.pmsint_GetResidentsAsync(SessionID, FromDate, ToDate, BookingType, GetResidents, Nothing)
        End Sub

        ''' <summary>
        ''' BookingType stays optional here too. Nothing is sent as a nil element, not as the enum's
        ''' default member.
        ''' </summary>
        Public Overloads Sub pmsint_GetResidentsAsync(ByVal SessionID As String, ByVal FromDate As System.Nullable(Of Date), ByVal ToDate As System.Nullable(Of Date), ByVal BookingType As System.Nullable(Of enm_ResRoom_BookType), ByVal GetResidents As cpmsint_GetResidents, ByVal userState As Object)
            If (Me.pmsint_GetResidentsOperationCompleted Is Nothing) Then
                Me.pmsint_GetResidentsOperationCompleted = AddressOf Me.Onpmsint_GetResidentsOperationCompleted
            End If
            ' Five arguments are listed in the synchronous method's order, including the ByVal
            ' GetResidents placeholder.
            Me.InvokeAsync("pmsint_GetResidents", New Object() {SessionID, FromDate, ToDate, BookingType, GetResidents}, Me.pmsint_GetResidentsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern, specialised for the residents results.
        ''' </summary>
        Private Sub Onpmsint_GetResidentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsint_GetResidentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetResidentsCompleted(Me, New pmsint_GetResidentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This operation takes only the session and the output holder, so the request has no
        ''' filter of its own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetRoomBalances", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsint_GetRoomBalances(ByVal SessionID As String, ByRef GetRoomBalances As cpmsint_GetRoomBalances) As cResponse
            ' Whatever the caller placed in GetRoomBalances is serialized and sent along with
            ' SessionID.
            Dim results() As Object = Me.Invoke("pmsint_GetRoomBalances", New Object() {SessionID, GetRoomBalances})
            GetRoomBalances = CType(results(1), cpmsint_GetRoomBalances)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' This overload passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub pmsint_GetRoomBalancesAsync(ByVal SessionID As String, ByVal GetRoomBalances As cpmsint_GetRoomBalances)
            Me.pmsint_GetRoomBalancesAsync(SessionID, GetRoomBalances, Nothing)
        End Sub

        ''' <summary>
        ''' The balances object is only sent. Read the returned balances from the Completed event
        ''' args.
        ''' </summary>
        Public Overloads Sub pmsint_GetRoomBalancesAsync(ByVal SessionID As String, ByVal GetRoomBalances As cpmsint_GetRoomBalances, ByVal userState As Object)
            If (Me.pmsint_GetRoomBalancesOperationCompleted Is Nothing) Then
                Me.pmsint_GetRoomBalancesOperationCompleted = AddressOf Me.Onpmsint_GetRoomBalancesOperationCompleted
            End If
            ' The callback field is shared by every asynchronous call to this operation on the
            ' instance, and userState is what tells concurrent calls apart.
            Me.InvokeAsync("pmsint_GetRoomBalances", New Object() {SessionID, GetRoomBalances}, Me.pmsint_GetRoomBalancesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern, specialised for the room balances
        ''' results.
        ''' </summary>
        Private Sub Onpmsint_GetRoomBalancesOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsint_GetRoomBalancesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetRoomBalancesCompleted(Me, New pmsint_GetRoomBalancesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' SelectionCriteria is an XmlNode, so its markup is embedded as XML content rather than
        ''' escaped as text. The ByRef output sits fourth in the list, with more inputs after it,
        ''' and Invoke still returns it as element 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetFinancialReport", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsint_GetFinancialReport(ByVal SessionID As String, ByVal SelectionCriteria As System.Xml.XmlNode, ByVal PeriodID As Integer, ByRef GetFinancialReport As cpmsint_GetFinancialReport, ByVal KepyoReport As Boolean, ByVal KepyoUserDef1 As String, ByVal KepyoUserDef2 As String, ByVal UseValidXmlFormat As Boolean) As cResponse
            ' The array order must match the signature exactly, with GetFinancialReport between
            ' PeriodID and KepyoReport. Moving it would shift each later value into the wrong
            ' element.
            Dim results() As Object = Me.Invoke("pmsint_GetFinancialReport", New Object() {SessionID, SelectionCriteria, PeriodID, GetFinancialReport, KepyoReport, KepyoUserDef1, KepyoUserDef2, UseValidXmlFormat})
            ' Only GetFinancialReport is written back. KepyoReport and the other trailing flags
            ' are inputs only.
            GetFinancialReport = CType(results(1), cpmsint_GetFinancialReport)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' Has the same eight arguments as the synchronous call, with no userState.
        ''' </summary>
        Public Overloads Sub pmsint_GetFinancialReportAsync(ByVal SessionID As String, ByVal SelectionCriteria As System.Xml.XmlNode, ByVal PeriodID As Integer, ByVal GetFinancialReport As cpmsint_GetFinancialReport, ByVal KepyoReport As Boolean, ByVal KepyoUserDef1 As String, ByVal KepyoUserDef2 As String, ByVal UseValidXmlFormat As Boolean)
            Me.pmsint_GetFinancialReportAsync(SessionID, SelectionCriteria, PeriodID, GetFinancialReport, KepyoReport, KepyoUserDef1, KepyoUserDef2, UseValidXmlFormat, Nothing)
        End Sub

        ''' <summary>
        ''' The XmlNode is read when the request is serialized. Changing that node before the
        ''' request has been sent can change what goes over the wire.
        ''' </summary>
        Public Overloads Sub pmsint_GetFinancialReportAsync(ByVal SessionID As String, ByVal SelectionCriteria As System.Xml.XmlNode, ByVal PeriodID As Integer, ByVal GetFinancialReport As cpmsint_GetFinancialReport, ByVal KepyoReport As Boolean, ByVal KepyoUserDef1 As String, ByVal KepyoUserDef2 As String, ByVal UseValidXmlFormat As Boolean, ByVal userState As Object)
            If (Me.pmsint_GetFinancialReportOperationCompleted Is Nothing) Then
                Me.pmsint_GetFinancialReportOperationCompleted = AddressOf Me.Onpmsint_GetFinancialReportOperationCompleted
            End If
            ' Passes the report holder ByVal as an input. The result comes back only through
            ' pmsint_GetFinancialReportCompleted.
            Me.InvokeAsync("pmsint_GetFinancialReport", New Object() {SessionID, SelectionCriteria, PeriodID, GetFinancialReport, KepyoReport, KepyoUserDef1, KepyoUserDef2, UseValidXmlFormat}, Me.pmsint_GetFinancialReportOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern, specialised for the financial report
        ''' results.
        ''' </summary>
        Private Sub Onpmsint_GetFinancialReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsint_GetFinancialReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetFinancialReportCompleted(Me, New pmsint_GetFinancialReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This operation has no ByRef output, so cResponse is the only result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_SendEmail", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsint_SendEmail(ByVal SessionID As String, ByVal Recipient As String, ByVal Subject As String, ByVal Body As String) As cResponse
            ' Only element 0 is read, because the response carries no output elements beyond the
            ' status.
            Dim results() As Object = Me.Invoke("pmsint_SendEmail", New Object() {SessionID, Recipient, Subject, Body})
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' This overload passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub pmsint_SendEmailAsync(ByVal SessionID As String, ByVal Recipient As String, ByVal Subject As String, ByVal Body As String)
            Me.pmsint_SendEmailAsync(SessionID, Recipient, Subject, Body, Nothing)
        End Sub

        ''' <summary>
        ''' Each call sends one request. Nothing in this method stops a second call, with another
        ''' userState, from sending the same email again.
        ''' </summary>
        Public Overloads Sub pmsint_SendEmailAsync(ByVal SessionID As String, ByVal Recipient As String, ByVal Subject As String, ByVal Body As String, ByVal userState As Object)
            If (Me.pmsint_SendEmailOperationCompleted Is Nothing) Then
                Me.pmsint_SendEmailOperationCompleted = AddressOf Me.Onpmsint_SendEmailOperationCompleted
            End If
            ' The strings go out as plain elements. An empty Recipient or Body is still sent and
            ' is not checked here.
            Me.InvokeAsync("pmsint_SendEmail", New Object() {SessionID, Recipient, Subject, Body}, Me.pmsint_SendEmailOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' The event args built here carry only the cResponse status, since this operation returns
        ''' no other data.
        ''' </summary>
        Private Sub Onpmsint_SendEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsint_SendEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_SendEmailCompleted(Me, New pmsint_SendEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' enmPeriodType is a Short on the wire, not an enum type. The caller must supply the
        ''' numeric code the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsint_GetPeriodList", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsint_GetPeriodList(ByVal SessionID As String, ByVal iPeriodID As Integer, ByVal enmPeriodType As Short, ByRef GetPeriodList As cpmsint_GetPeriodList) As cResponse
            ' iPeriodID and enmPeriodType are value types, so a value is always sent for them,
            ' even when the caller leaves them at 0.
            Dim results() As Object = Me.Invoke("pmsint_GetPeriodList", New Object() {SessionID, iPeriodID, enmPeriodType, GetPeriodList})
            GetPeriodList = CType(results(1), cpmsint_GetPeriodList)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' This overload passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub pmsint_GetPeriodListAsync(ByVal SessionID As String, ByVal iPeriodID As Integer, ByVal enmPeriodType As Short, ByVal GetPeriodList As cpmsint_GetPeriodList)
            Me.pmsint_GetPeriodListAsync(SessionID, iPeriodID, enmPeriodType, GetPeriodList, Nothing)
        End Sub

        ''' <summary>
        ''' GetPeriodList is sent as input only. Subscribe to pmsint_GetPeriodListCompleted for the
        ''' list that comes back.
        ''' </summary>
        Public Overloads Sub pmsint_GetPeriodListAsync(ByVal SessionID As String, ByVal iPeriodID As Integer, ByVal enmPeriodType As Short, ByVal GetPeriodList As cpmsint_GetPeriodList, ByVal userState As Object)
            If (Me.pmsint_GetPeriodListOperationCompleted Is Nothing) Then
                Me.pmsint_GetPeriodListOperationCompleted = AddressOf Me.Onpmsint_GetPeriodListOperationCompleted
            End If
            ' The argument order follows pmsint_GetPeriodList's signature.
            Me.InvokeAsync("pmsint_GetPeriodList", New Object() {SessionID, iPeriodID, enmPeriodType, GetPeriodList}, Me.pmsint_GetPeriodListOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern, specialised for the period list
        ''' results.
        ''' </summary>
        Private Sub Onpmsint_GetPeriodListOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsint_GetPeriodListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsint_GetPeriodListCompleted(Me, New pmsint_GetPeriodListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This lookup sends only the session and the output holder. The response fills
        ''' cpmscfg_HouseKeepingCodes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscfg_HouseKeepingCodes", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmscfg_HouseKeepingCodes(ByVal SessionID As String, ByRef HouseKeepingCodes As cpmscfg_HouseKeepingCodes) As cResponse
            ' The existing HouseKeepingCodes value is serialized into the request even though only
            ' the returned copy is used.
            Dim results() As Object = Me.Invoke("pmscfg_HouseKeepingCodes", New Object() {SessionID, HouseKeepingCodes})
            HouseKeepingCodes = CType(results(1), cpmscfg_HouseKeepingCodes)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' This overload passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub pmscfg_HouseKeepingCodesAsync(ByVal SessionID As String, ByVal HouseKeepingCodes As cpmscfg_HouseKeepingCodes)
            Me.pmscfg_HouseKeepingCodesAsync(SessionID, HouseKeepingCodes, Nothing)
        End Sub

        ''' <summary>
        ''' The returned codes are delivered through the event, not through HouseKeepingCodes, which
        ''' is ByVal.
        ''' </summary>
        Public Overloads Sub pmscfg_HouseKeepingCodesAsync(ByVal SessionID As String, ByVal HouseKeepingCodes As cpmscfg_HouseKeepingCodes, ByVal userState As Object)
            If (Me.pmscfg_HouseKeepingCodesOperationCompleted Is Nothing) Then
                Me.pmscfg_HouseKeepingCodesOperationCompleted = AddressOf Me.Onpmscfg_HouseKeepingCodesOperationCompleted
            End If
            ' The callback was assigned above and is reused on later calls.
            Me.InvokeAsync("pmscfg_HouseKeepingCodes", New Object() {SessionID, HouseKeepingCodes}, Me.pmscfg_HouseKeepingCodesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern, specialised for the housekeeping codes
        ''' results.
        ''' </summary>
        Private Sub Onpmscfg_HouseKeepingCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmscfg_HouseKeepingCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmscfg_HouseKeepingCodesCompleted(Me, New pmscfg_HouseKeepingCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The C# and VB parameter name AnalysisCodeList is the element name used on the wire, so
        ''' it must not be renamed to match the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscfg_AnalList", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmscfg_AnalList(ByVal SessionID As String, ByRef AnalysisCodeList As cpmscfg_AnalList) As cResponse
            ' As with the other list lookups, element 0 is the status and element 1 is the list
            ' object.
            Dim results() As Object = Me.Invoke("pmscfg_AnalList", New Object() {SessionID, AnalysisCodeList})
            AnalysisCodeList = CType(results(1), cpmscfg_AnalList)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' This overload passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub pmscfg_AnalListAsync(ByVal SessionID As String, ByVal AnalysisCodeList As cpmscfg_AnalList)
            Me.pmscfg_AnalListAsync(SessionID, AnalysisCodeList, Nothing)
        End Sub

        ''' <summary>
        ''' The list comes back only through pmscfg_AnalListCompleted.
        ''' </summary>
        Public Overloads Sub pmscfg_AnalListAsync(ByVal SessionID As String, ByVal AnalysisCodeList As cpmscfg_AnalList, ByVal userState As Object)
            If (Me.pmscfg_AnalListOperationCompleted Is Nothing) Then
                Me.pmscfg_AnalListOperationCompleted = AddressOf Me.Onpmscfg_AnalListOperationCompleted
            End If
            ' The argument order matches pmscfg_AnalList's signature.
            Me.InvokeAsync("pmscfg_AnalList", New Object() {SessionID, AnalysisCodeList}, Me.pmscfg_AnalListOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern, specialised for the list named by
        ''' pmscfg_AnalList.
        ''' </summary>
        Private Sub Onpmscfg_AnalListOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmscfg_AnalListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmscfg_AnalListCompleted(Me, New pmscfg_AnalListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This has the same shape as the other configuration lookups: the session in, and the
        ''' cpmscfg_PayTypeList holder both in and out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscfg_PayTypeList", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmscfg_PayTypeList(ByVal SessionID As String, ByRef PayTypeList As cpmscfg_PayTypeList) As cResponse
            ' The two-element argument array is mapped onto the SessionID and PayTypeList elements
            ' of the wrapped request.
            Dim results() As Object = Me.Invoke("pmscfg_PayTypeList", New Object() {SessionID, PayTypeList})
            PayTypeList = CType(results(1), cpmscfg_PayTypeList)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' This overload passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub pmscfg_PayTypeListAsync(ByVal SessionID As String, ByVal PayTypeList As cpmscfg_PayTypeList)
            Me.pmscfg_PayTypeListAsync(SessionID, PayTypeList, Nothing)
        End Sub

        ''' <summary>
        ''' PayTypeList is ByVal here, so the caller's variable keeps its old value after
        ''' completion.
        ''' </summary>
        Public Overloads Sub pmscfg_PayTypeListAsync(ByVal SessionID As String, ByVal PayTypeList As cpmscfg_PayTypeList, ByVal userState As Object)
            If (Me.pmscfg_PayTypeListOperationCompleted Is Nothing) Then
                Me.pmscfg_PayTypeListOperationCompleted = AddressOf Me.Onpmscfg_PayTypeListOperationCompleted
            End If
            ' The argument order matches pmscfg_PayTypeList's signature.
            Me.InvokeAsync("pmscfg_PayTypeList", New Object() {SessionID, PayTypeList}, Me.pmscfg_PayTypeListOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern, specialised for the pay type list
        ''' results.
        ''' </summary>
        Private Sub Onpmscfg_PayTypeListOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmscfg_PayTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmscfg_PayTypeListCompleted(Me, New pmscfg_PayTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' bSuccess is sent in the request with the caller's current value and then overwritten
        ''' with the value the service returns. For example, passing True and receiving False leaves
        ''' bSuccess False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsped_SalesZPosting", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function pmsped_SalesZPosting(ByVal SessionID As String, ByVal strAnalCode As String, ByVal dAmount As Decimal, ByRef bSuccess As Boolean) As cResponse
            ' dAmount is serialized as xs:decimal, so its exact decimal value is sent without
            ' floating-point rounding.
            Dim results() As Object = Me.Invoke("pmsped_SalesZPosting", New Object() {SessionID, strAnalCode, dAmount, bSuccess})
            ' If the response leaves element 1 empty, converting Nothing to Boolean gives False.
            ' In that case bSuccess reads as a failure even when cResponse reports otherwise.
            bSuccess = CType(results(1), Boolean)
            Return CType(results(0), cResponse)
        End Function

        ''' <summary>
        ''' This overload passes Nothing for userState. It cannot return bSuccess to the caller's
        ''' variable.
        ''' </summary>
        Public Overloads Sub pmsped_SalesZPostingAsync(ByVal SessionID As String, ByVal strAnalCode As String, ByVal dAmount As Decimal, ByVal bSuccess As Boolean)
            Me.pmsped_SalesZPostingAsync(SessionID, strAnalCode, dAmount, bSuccess, Nothing)
        End Sub

        ''' <summary>
        ''' Each call sends a separate posting request. Repeating a call with the same amount sends
        ''' the posting again.
        ''' </summary>
        Public Overloads Sub pmsped_SalesZPostingAsync(ByVal SessionID As String, ByVal strAnalCode As String, ByVal dAmount As Decimal, ByVal bSuccess As Boolean, ByVal userState As Object)
            If (Me.pmsped_SalesZPostingOperationCompleted Is Nothing) Then
                Me.pmsped_SalesZPostingOperationCompleted = AddressOf Me.Onpmsped_SalesZPostingOperationCompleted
            End If
            ' The argument order matches pmsped_SalesZPosting's signature.
            Me.InvokeAsync("pmsped_SalesZPosting", New Object() {SessionID, strAnalCode, dAmount, bSuccess}, Me.pmsped_SalesZPostingOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' This handler follows the same forwarding pattern, specialised for the posting results.
        ''' </summary>
        Private Sub Onpmsped_SalesZPostingOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsped_SalesZPostingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the posting outcome and any transport error through these
                ' args. No exception is thrown for a failed asynchronous posting.
                RaiseEvent pmsped_SalesZPostingCompleted(Me, New pmsped_SalesZPostingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
