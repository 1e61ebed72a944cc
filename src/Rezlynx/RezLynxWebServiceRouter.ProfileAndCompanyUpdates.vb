' Exposes typed SOAP calls for reading and updating guest profiles, creating and updating company
' profiles, and loading site identifiers, each sent as a document-literal, wrapped request over
' HTTP. Each operation has the same four parts: a blocking method that passes its arguments to
' Invoke and casts the returned array, a short async overload that supplies a null userState, a
' full async overload that starts InvokeAsync with a completion delegate created on first use, and
' a private callback that turns the completion into a typed event. Every object array must list
' arguments in the same order as the attributed method's parameters, because the serializer maps
' them by position.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Rezlynx
    
    Partial Public Class RezLynxWebServiceRouter
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute sets the SOAPAction and the request and response wrapper namespaces. With
        ''' the Wrapped style, each parameter becomes a child element named after that parameter, so
        ''' renaming a parameter here changes the XML the service receives. This call carries no
        ''' SOAP header, unlike the two V3 operations below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_GetProfileSummaryWithAttribute"& _ 
            "s", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_GetProfileSummaryWithAttributes(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByRef Profile As ProfileWithCustomAttributes) As cResponse
            ' Profile is ByRef, so it is sent in the request and also comes back. Invoke returns
            ' the declared return value at index 0, followed by each ByRef parameter in
            ' declaration order. A SOAP fault is raised as an exception from Invoke, so neither
            ' assignment below runs and the caller's Profile keeps its old reference.
            Dim results() As Object = Me.Invoke("pmsprf_GetProfileSummaryWithAttributes", New Object() {SessionId, ProfileRequestor, Profile})
            ' Writing through the ByRef parameter is the only way the profile from the response
            ' reaches a caller of the blocking method.
            Profile = CType(results(1),ProfileWithCustomAttributes)
            ' Index 0 always holds the operation's declared return value, whatever ByRef outputs
            ' follow it.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Profile is ByVal here, so the returned profile is never
        ''' written back to the caller. It can only be read from the completed event's results.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileSummaryWithAttributesAsync(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal Profile As ProfileWithCustomAttributes)
            Me.pmsprf_GetProfileSummaryWithAttributesAsync(SessionId, ProfileRequestor, Profile, Nothing)
        End Sub
        
        ''' <summary>
        ''' The string given to InvokeAsync must match the attributed blocking method's name
        ''' exactly, because namespaces, element names and nullability rules are taken from that
        ''' method, not from this overload. userState comes back unchanged in the event arguments
        ''' and is also the key CancelAsync uses to find this call.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileSummaryWithAttributesAsync(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal Profile As ProfileWithCustomAttributes, ByVal userState As Object)
            ' The delegate field is created on the first async call and reused afterwards, so
            ' every call for this operation shares one callback.
            If (Me.pmsprf_GetProfileSummaryWithAttributesOperationCompleted Is Nothing) Then
                Me.pmsprf_GetProfileSummaryWithAttributesOperationCompleted = AddressOf Me.Onpmsprf_GetProfileSummaryWithAttributesOperationCompleted
            End If
            ' The call does not block. Network errors and SOAP faults are not thrown here; they
            ' are reported later through the Error of the completed event.
            Me.InvokeAsync("pmsprf_GetProfileSummaryWithAttributes", New Object() {SessionId, ProfileRequestor, Profile}, Me.pmsprf_GetProfileSummaryWithAttributesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync posts this callback through the synchronization context captured when the
        ''' call started, so in a UI application the handlers run on the thread that started the
        ''' call.
        ''' </summary>
        Private Sub Onpmsprf_GetProfileSummaryWithAttributesOperationCompleted(ByVal arg As Object)
            ' The ...CompletedEvent field is the backing delegate that Visual Basic creates for
            ' the event. It is Nothing while no handler is attached, and in that case the result,
            ' including any error, is discarded.
            If (Not (Me.pmsprf_GetProfileSummaryWithAttributesCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes InvokeCompletedEventArgs to callbacks it invokes, so
                ' this cast holds for the delegate wired up above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed along so that handlers can tell a
                ' failed or cancelled call from a completed one, and can match the result to the
                ' call that started it.
                RaiseEvent pmsprf_GetProfileSummaryWithAttributesCompleted(Me, New pmsprf_GetProfileSummaryWithAttributesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the operations above, this one sends the class member named
        ''' AuthenticationContextValue as a SOAP header, using whatever that member holds when the
        ''' call is made. The requestor object is the only body parameter; no session id is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_GetProfileSummaryV3", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_GetProfileSummaryV3(ByVal profileRequestor As ProfileRequestAuthenticator) As ProfileSummaryV3WebResponse
            ' There is a single ByVal parameter, so the result array holds only the return value.
            Dim results() As Object = Me.Invoke("pmsprf_GetProfileSummaryV3", New Object() {profileRequestor})
            ' This version has no ByRef output, so the typed response object is the whole result.
            Return CType(results(0),ProfileSummaryV3WebResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so this call cannot be told apart from other calls started
        ''' the same way when the event fires.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileSummaryV3Async(ByVal profileRequestor As ProfileRequestAuthenticator)
            Me.pmsprf_GetProfileSummaryV3Async(profileRequestor, Nothing)
        End Sub
        
        ''' <summary>
        ''' The SOAP header goes out on async calls too, because InvokeAsync applies the attributes
        ''' of the method named by the string.
        ''' </summary>
        Public Overloads Sub pmsprf_GetProfileSummaryV3Async(ByVal profileRequestor As ProfileRequestAuthenticator, ByVal userState As Object)
            If (Me.pmsprf_GetProfileSummaryV3OperationCompleted Is Nothing) Then
                Me.pmsprf_GetProfileSummaryV3OperationCompleted = AddressOf Me.Onpmsprf_GetProfileSummaryV3OperationCompleted
            End If
            ' The single-element array mirrors the blocking method's one parameter.
            Me.InvokeAsync("pmsprf_GetProfileSummaryV3", New Object() {profileRequestor}, Me.pmsprf_GetProfileSummaryV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same completion path as the other operations; only the event and its argument type
        ''' differ.
        ''' </summary>
        Private Sub Onpmsprf_GetProfileSummaryV3OperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed, the response or fault for this call is dropped.
            If (Not (Me.pmsprf_GetProfileSummaryV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_GetProfileSummaryV3Completed(Me, New pmsprf_GetProfileSummaryV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This first update version identifies the profile by a ProfileRef string, not by a
        ''' requestor object. Nullable Integer and Date parameters carry IsNullable true, so Nothing
        ''' is sent as an element marked xsi:nil rather than being left out. String parameters have
        ''' no such attribute, so a Nothing string produces no element at all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_UpdateProfileSummary", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_UpdateProfileSummary(ByVal SessionId As String, ByVal ProfileRef As String, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal TelNumber As String, ByVal FaxNumber As String, ByVal MobileNo As String, ByVal Email As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal MarketingOptIn As Global.System.Nullable(Of Integer), ByVal Password As String, ByVal CompanyRef As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal Greeting As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal VIP As Global.System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal BlackLIsted As Global.System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal TypeOfPerson As Global.System.Nullable(Of Integer), ByVal Nationality As String, ByVal Language As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal DOB As Global.System.Nullable(Of Date), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Smoker As Global.System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ProfileType As Global.System.Nullable(Of Integer), ByVal LoyaltyID As String, ByVal StudentID As String) As cResponse
            ' The array holds 29 values in signature order. Swapping Town and County here, for
            ' example, would send each value under the other's element name, and nothing would
            ' catch it because both are strings.
            Dim results() As Object = Me.Invoke("pmsprf_UpdateProfileSummary", New Object() {SessionId, ProfileRef, StreetAddress, AreaAddress, Town, County, Country, Postcode, TelNumber, FaxNumber, MobileNo, Email, MarketingOptIn, Password, CompanyRef, Salutation, Forename, Surname, Greeting, VIP, BlackLIsted, TypeOfPerson, Nationality, Language, DOB, Smoker, ProfileType, LoyaltyID, StudentID})
            ' Every parameter is ByVal, so the result array carries only the return value.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and forwards all 29 values in their original order.
        ''' </summary>
        Public Overloads Sub pmsprf_UpdateProfileSummaryAsync(ByVal SessionId As String, ByVal ProfileRef As String, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal TelNumber As String, ByVal FaxNumber As String, ByVal MobileNo As String, ByVal Email As String, ByVal MarketingOptIn As Global.System.Nullable(Of Integer), ByVal Password As String, ByVal CompanyRef As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal Greeting As String, ByVal VIP As Global.System.Nullable(Of Integer), ByVal BlackLIsted As Global.System.Nullable(Of Integer), ByVal TypeOfPerson As Global.System.Nullable(Of Integer), ByVal Nationality As String, ByVal Language As String, ByVal DOB As Global.System.Nullable(Of Date), ByVal Smoker As Global.System.Nullable(Of Integer), ByVal ProfileType As Global.System.Nullable(Of Integer), ByVal LoyaltyID As String, ByVal StudentID As String)
            Me.pmsprf_UpdateProfileSummaryAsync(SessionId, ProfileRef, StreetAddress, AreaAddress, Town, County, Country, Postcode, TelNumber, FaxNumber, MobileNo, Email, MarketingOptIn, Password, CompanyRef, Salutation, Forename, Surname, Greeting, VIP, BlackLIsted, TypeOfPerson, Nationality, Language, DOB, Smoker, ProfileType, LoyaltyID, StudentID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The IsNullable attributes are not repeated on this overload. They still apply because
        ''' serialization follows the attributed blocking method named in the InvokeAsync call.
        ''' </summary>
        Public Overloads Sub pmsprf_UpdateProfileSummaryAsync(ByVal SessionId As String, ByVal ProfileRef As String, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal TelNumber As String, ByVal FaxNumber As String, ByVal MobileNo As String, ByVal Email As String, ByVal MarketingOptIn As Global.System.Nullable(Of Integer), ByVal Password As String, ByVal CompanyRef As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal Greeting As String, ByVal VIP As Global.System.Nullable(Of Integer), ByVal BlackLIsted As Global.System.Nullable(Of Integer), ByVal TypeOfPerson As Global.System.Nullable(Of Integer), ByVal Nationality As String, ByVal Language As String, ByVal DOB As Global.System.Nullable(Of Date), ByVal Smoker As Global.System.Nullable(Of Integer), ByVal ProfileType As Global.System.Nullable(Of Integer), ByVal LoyaltyID As String, ByVal StudentID As String, ByVal userState As Object)
            ' This field is created once and shared by every async update made through this
            ' instance.
            If (Me.pmsprf_UpdateProfileSummaryOperationCompleted Is Nothing) Then
                Me.pmsprf_UpdateProfileSummaryOperationCompleted = AddressOf Me.Onpmsprf_UpdateProfileSummaryOperationCompleted
            End If
            ' Keep this array identical in order to the one in the blocking method; a difference
            ' would send fields under the wrong element names on async calls only.
            Me.InvokeAsync("pmsprf_UpdateProfileSummary", New Object() {SessionId, ProfileRef, StreetAddress, AreaAddress, Town, County, Country, Postcode, TelNumber, FaxNumber, MobileNo, Email, MarketingOptIn, Password, CompanyRef, Salutation, Forename, Surname, Greeting, VIP, BlackLIsted, TypeOfPerson, Nationality, Language, DOB, Smoker, ProfileType, LoyaltyID, StudentID}, Me.pmsprf_UpdateProfileSummaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event only when a handler is subscribed.
        ''' </summary>
        Private Sub Onpmsprf_UpdateProfileSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_UpdateProfileSummaryCompletedEvent) Is Nothing) Then
                ' The cast holds because this callback is only wired up through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_UpdateProfileSummaryCompleted(Me, New pmsprf_UpdateProfileSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' V2 replaces ProfileRef with a ProfileRequestor object and adds Gender through
        ''' CustomNotes3. ExcludeFromThirdPartyMailings is a nullable Boolean and is sent as nil
        ''' when it is Nothing. This method spells the parameter Blacklisted while V1 spells it
        ''' BlackLIsted, and each spelling is the element name that its own operation sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_UpdateProfileSummaryV2", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_UpdateProfileSummaryV2(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal TelNumber As String, ByVal FaxNumber As String, ByVal MobileNo As String, ByVal Email As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal MarketingOptIn As Global.System.Nullable(Of Integer), ByVal Password As String, ByVal CompanyRef As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal Greeting As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal VIP As Global.System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Blacklisted As Global.System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal TypeOfPerson As Global.System.Nullable(Of Integer), ByVal Nationality As String, ByVal Language As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal DOB As Global.System.Nullable(Of Date), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Smoker As Global.System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ProfileType As Global.System.Nullable(Of Integer), ByVal LoyaltyID As String, ByVal StudentID As String, ByVal Gender As String, ByVal PassportNumber As String, ByVal PreferredRoomType As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ExcludeFromThirdPartyMailings As Global.System.Nullable(Of Boolean), ByVal PublicNotes As String, ByVal PrivateNotes As String, ByVal CustomNotes1 As String, ByVal CustomNotes2 As String, ByVal CustomNotes3 As String) As cResponse
            ' The array holds 38 values: V1's 29, with ProfileRequestor in place of ProfileRef,
            ' followed by the nine new fields in signature order.
            Dim results() As Object = Me.Invoke("pmsprf_UpdateProfileSummaryV2", New Object() {SessionId, ProfileRequestor, StreetAddress, AreaAddress, Town, County, Country, Postcode, TelNumber, FaxNumber, MobileNo, Email, MarketingOptIn, Password, CompanyRef, Salutation, Forename, Surname, Greeting, VIP, Blacklisted, TypeOfPerson, Nationality, Language, DOB, Smoker, ProfileType, LoyaltyID, StudentID, Gender, PassportNumber, PreferredRoomType, ExcludeFromThirdPartyMailings, PublicNotes, PrivateNotes, CustomNotes1, CustomNotes2, CustomNotes3})
            ' As in V1, no ByRef outputs exist, so only index 0 is read.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Forwards all 38 values with a null userState.
        ''' </summary>
        Public Overloads Sub pmsprf_UpdateProfileSummaryV2Async(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal TelNumber As String, ByVal FaxNumber As String, ByVal MobileNo As String, ByVal Email As String, ByVal MarketingOptIn As Global.System.Nullable(Of Integer), ByVal Password As String, ByVal CompanyRef As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal Greeting As String, ByVal VIP As Global.System.Nullable(Of Integer), ByVal Blacklisted As Global.System.Nullable(Of Integer), ByVal TypeOfPerson As Global.System.Nullable(Of Integer), ByVal Nationality As String, ByVal Language As String, ByVal DOB As Global.System.Nullable(Of Date), ByVal Smoker As Global.System.Nullable(Of Integer), ByVal ProfileType As Global.System.Nullable(Of Integer), ByVal LoyaltyID As String, ByVal StudentID As String, ByVal Gender As String, ByVal PassportNumber As String, ByVal PreferredRoomType As String, ByVal ExcludeFromThirdPartyMailings As Global.System.Nullable(Of Boolean), ByVal PublicNotes As String, ByVal PrivateNotes As String, ByVal CustomNotes1 As String, ByVal CustomNotes2 As String, ByVal CustomNotes3 As String)
            Me.pmsprf_UpdateProfileSummaryV2Async(SessionId, ProfileRequestor, StreetAddress, AreaAddress, Town, County, Country, Postcode, TelNumber, FaxNumber, MobileNo, Email, MarketingOptIn, Password, CompanyRef, Salutation, Forename, Surname, Greeting, VIP, Blacklisted, TypeOfPerson, Nationality, Language, DOB, Smoker, ProfileType, LoyaltyID, StudentID, Gender, PassportNumber, PreferredRoomType, ExcludeFromThirdPartyMailings, PublicNotes, PrivateNotes, CustomNotes1, CustomNotes2, CustomNotes3, Nothing)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync looks up the attributed method named pmsprf_UpdateProfileSummaryV2, so
        ''' renaming that method without changing this string would break async calls.
        ''' </summary>
        Public Overloads Sub pmsprf_UpdateProfileSummaryV2Async(ByVal SessionId As String, ByVal ProfileRequestor As ProfileRequestAuthenticator, ByVal StreetAddress As String, ByVal AreaAddress As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal Postcode As String, ByVal TelNumber As String, ByVal FaxNumber As String, ByVal MobileNo As String, ByVal Email As String, ByVal MarketingOptIn As Global.System.Nullable(Of Integer), ByVal Password As String, ByVal CompanyRef As String, ByVal Salutation As String, ByVal Forename As String, ByVal Surname As String, ByVal Greeting As String, ByVal VIP As Global.System.Nullable(Of Integer), ByVal Blacklisted As Global.System.Nullable(Of Integer), ByVal TypeOfPerson As Global.System.Nullable(Of Integer), ByVal Nationality As String, ByVal Language As String, ByVal DOB As Global.System.Nullable(Of Date), ByVal Smoker As Global.System.Nullable(Of Integer), ByVal ProfileType As Global.System.Nullable(Of Integer), ByVal LoyaltyID As String, ByVal StudentID As String, ByVal Gender As String, ByVal PassportNumber As String, ByVal PreferredRoomType As String, ByVal ExcludeFromThirdPartyMailings As Global.System.Nullable(Of Boolean), ByVal PublicNotes As String, ByVal PrivateNotes As String, ByVal CustomNotes1 As String, ByVal CustomNotes2 As String, ByVal CustomNotes3 As String, ByVal userState As Object)
            If (Me.pmsprf_UpdateProfileSummaryV2OperationCompleted Is Nothing) Then
                Me.pmsprf_UpdateProfileSummaryV2OperationCompleted = AddressOf Me.Onpmsprf_UpdateProfileSummaryV2OperationCompleted
            End If
            ' This array must stay in step with the one in the blocking V2 method.
            Me.InvokeAsync("pmsprf_UpdateProfileSummaryV2", New Object() {SessionId, ProfileRequestor, StreetAddress, AreaAddress, Town, County, Country, Postcode, TelNumber, FaxNumber, MobileNo, Email, MarketingOptIn, Password, CompanyRef, Salutation, Forename, Surname, Greeting, VIP, Blacklisted, TypeOfPerson, Nationality, Language, DOB, Smoker, ProfileType, LoyaltyID, StudentID, Gender, PassportNumber, PreferredRoomType, ExcludeFromThirdPartyMailings, PublicNotes, PrivateNotes, CustomNotes1, CustomNotes2, CustomNotes3}, Me.pmsprf_UpdateProfileSummaryV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the V2 completion to its own event, separate from V1, so handlers for one version
        ''' never see results from the other.
        ''' </summary>
        Private Sub Onpmsprf_UpdateProfileSummaryV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_UpdateProfileSummaryV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the service's response for the handler's typed event arguments
                ' to expose.
                RaiseEvent pmsprf_UpdateProfileSummaryV2Completed(Me, New pmsprf_UpdateProfileSummaryV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' V3 gathers all profile fields into one UpdateProfileSummaryV3 object and takes no
        ''' session id. Like GetProfileSummaryV3, it sends AuthenticationContextValue as a SOAP
        ''' header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationContextValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmsprf_UpdateProfileSummaryV3", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmsprf_UpdateProfileSummaryV3(ByVal profileRequestor As ProfileRequestAuthenticator, ByVal updateProfileSummary As UpdateProfileSummaryV3) As UpdateProfileSummaryV3WebResponse
            ' Two body parameters, in the order the signature declares them.
            Dim results() As Object = Me.Invoke("pmsprf_UpdateProfileSummaryV3", New Object() {profileRequestor, updateProfileSummary})
            ' The typed response returned here is the only result; nothing is written back to the
            ' arguments.
            Return CType(results(0),UpdateProfileSummaryV3WebResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub pmsprf_UpdateProfileSummaryV3Async(ByVal profileRequestor As ProfileRequestAuthenticator, ByVal updateProfileSummary As UpdateProfileSummaryV3)
            Me.pmsprf_UpdateProfileSummaryV3Async(profileRequestor, updateProfileSummary, Nothing)
        End Sub
        
        ''' <summary>
        ''' The SOAP header is included here as well, since the attributes come from the blocking
        ''' method this string names.
        ''' </summary>
        Public Overloads Sub pmsprf_UpdateProfileSummaryV3Async(ByVal profileRequestor As ProfileRequestAuthenticator, ByVal updateProfileSummary As UpdateProfileSummaryV3, ByVal userState As Object)
            If (Me.pmsprf_UpdateProfileSummaryV3OperationCompleted Is Nothing) Then
                Me.pmsprf_UpdateProfileSummaryV3OperationCompleted = AddressOf Me.Onpmsprf_UpdateProfileSummaryV3OperationCompleted
            End If
            ' Starts the call and returns immediately; the outcome arrives only through the
            ' completed event.
            Me.InvokeAsync("pmsprf_UpdateProfileSummaryV3", New Object() {profileRequestor, updateProfileSummary}, Me.pmsprf_UpdateProfileSummaryV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the V3 update event when a handler is attached; otherwise the outcome is dropped.
        ''' </summary>
        Private Sub Onpmsprf_UpdateProfileSummaryV3OperationCompleted(ByVal arg As Object)
            If (Not (Me.pmsprf_UpdateProfileSummaryV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmsprf_UpdateProfileSummaryV3Completed(Me, New pmsprf_UpdateProfileSummaryV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CompanyRef is ByRef: the caller's value is sent in the request, and the value the
        ''' service returns at index 1 replaces it. CreditFacility, CreditLimit and Hold are plain
        ''' value types here, so they are always serialized, including 0. In the update call below
        ''' they are nullable instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscom_CreateCompanyProfile", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmscom_CreateCompanyProfile(ByVal SessionId As String, ByRef CompanyRef As String, ByVal CompanyType As CompanyType, ByVal MarketSegment As String, ByVal Name As String, ByVal Address1 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal PostCode As String, ByVal Telephone As String, ByVal Fax1 As String, ByVal Fax2 As String, ByVal Email As String, ByVal RegistrationNumber As String, ByVal ContactProfileRef As String, ByVal CreditFacility As Integer, ByVal CreditLimit As Decimal, ByVal Hold As Integer, ByVal ABTA As String, ByVal ATOL As String, ByVal IATA As String, ByVal Notes As String) As cResponse
            ' The array holds 24 values, matching the signature order from SessionId to Notes.
            Dim results() As Object = Me.Invoke("pmscom_CreateCompanyProfile", New Object() {SessionId, CompanyRef, CompanyType, MarketSegment, Name, Address1, Area, Town, County, Country, PostCode, Telephone, Fax1, Fax2, Email, RegistrationNumber, ContactProfileRef, CreditFacility, CreditLimit, Hold, ABTA, ATOL, IATA, Notes})
            ' Assigned only when Invoke returns without a fault, so after an exception the
            ' caller's CompanyRef is unchanged.
            CompanyRef = CType(results(1),String)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' CompanyRef is ByVal in both async overloads, so the reference returned by the service is
        ''' available only in the completed event's results.
        ''' </summary>
        Public Overloads Sub pmscom_CreateCompanyProfileAsync(ByVal SessionId As String, ByVal CompanyRef As String, ByVal CompanyType As CompanyType, ByVal MarketSegment As String, ByVal Name As String, ByVal Address1 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal PostCode As String, ByVal Telephone As String, ByVal Fax1 As String, ByVal Fax2 As String, ByVal Email As String, ByVal RegistrationNumber As String, ByVal ContactProfileRef As String, ByVal CreditFacility As Integer, ByVal CreditLimit As Decimal, ByVal Hold As Integer, ByVal ABTA As String, ByVal ATOL As String, ByVal IATA As String, ByVal Notes As String)
            Me.pmscom_CreateCompanyProfileAsync(SessionId, CompanyRef, CompanyType, MarketSegment, Name, Address1, Area, Town, County, Country, PostCode, Telephone, Fax1, Fax2, Email, RegistrationNumber, ContactProfileRef, CreditFacility, CreditLimit, Hold, ABTA, ATOL, IATA, Notes, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same async pattern; the string must name the attributed CreateCompanyProfile method
        ''' exactly.
        ''' </summary>
        Public Overloads Sub pmscom_CreateCompanyProfileAsync(ByVal SessionId As String, ByVal CompanyRef As String, ByVal CompanyType As CompanyType, ByVal MarketSegment As String, ByVal Name As String, ByVal Address1 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal PostCode As String, ByVal Telephone As String, ByVal Fax1 As String, ByVal Fax2 As String, ByVal Email As String, ByVal RegistrationNumber As String, ByVal ContactProfileRef As String, ByVal CreditFacility As Integer, ByVal CreditLimit As Decimal, ByVal Hold As Integer, ByVal ABTA As String, ByVal ATOL As String, ByVal IATA As String, ByVal Notes As String, ByVal userState As Object)
            If (Me.pmscom_CreateCompanyProfileOperationCompleted Is Nothing) Then
                Me.pmscom_CreateCompanyProfileOperationCompleted = AddressOf Me.Onpmscom_CreateCompanyProfileOperationCompleted
            End If
            ' Keep this order identical to the blocking method's array.
            Me.InvokeAsync("pmscom_CreateCompanyProfile", New Object() {SessionId, CompanyRef, CompanyType, MarketSegment, Name, Address1, Area, Town, County, Country, PostCode, Telephone, Fax1, Fax2, Email, RegistrationNumber, ContactProfileRef, CreditFacility, CreditLimit, Hold, ABTA, ATOL, IATA, Notes}, Me.pmscom_CreateCompanyProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the creation result, including the returned company reference, to subscribers of
        ''' the event.
        ''' </summary>
        Private Sub Onpmscom_CreateCompanyProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmscom_CreateCompanyProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmscom_CreateCompanyProfileCompleted(Me, New pmscom_CreateCompanyProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CompanyType, CreditFacility, CreditLimit and Hold are nullable with IsNullable true.
        ''' Passing Nothing for CreditLimit, for example, sends a nil CreditLimit element, while
        ''' passing 0 sends 0. CompanyRef is ByVal here: it identifies the company, and nothing is
        ''' written back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscom_UpdateCompanyProfile", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmscom_UpdateCompanyProfile(ByVal SessionId As String, ByVal CompanyRef As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal CompanyType As Global.System.Nullable(Of CompanyType), ByVal MarketSegment As String, ByVal Name As String, ByVal Address1 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal PostCode As String, ByVal Telephone As String, ByVal Fax1 As String, ByVal Fax2 As String, ByVal Email As String, ByVal RegistrationNumber As String, ByVal ContactProfileRef As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal CreditFacility As Global.System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal CreditLimit As Global.System.Nullable(Of Decimal), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Hold As Global.System.Nullable(Of Integer), ByVal ABTA As String, ByVal ATOL As String, ByVal IATA As String, ByVal Notes As String) As cResponse
            ' Same 24 positions as the create call; only the nullability of four values differs.
            Dim results() As Object = Me.Invoke("pmscom_UpdateCompanyProfile", New Object() {SessionId, CompanyRef, CompanyType, MarketSegment, Name, Address1, Area, Town, County, Country, PostCode, Telephone, Fax1, Fax2, Email, RegistrationNumber, ContactProfileRef, CreditFacility, CreditLimit, Hold, ABTA, ATOL, IATA, Notes})
            ' With no ByRef parameters, index 0 is the only element read.
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub pmscom_UpdateCompanyProfileAsync(ByVal SessionId As String, ByVal CompanyRef As String, ByVal CompanyType As Global.System.Nullable(Of CompanyType), ByVal MarketSegment As String, ByVal Name As String, ByVal Address1 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal PostCode As String, ByVal Telephone As String, ByVal Fax1 As String, ByVal Fax2 As String, ByVal Email As String, ByVal RegistrationNumber As String, ByVal ContactProfileRef As String, ByVal CreditFacility As Global.System.Nullable(Of Integer), ByVal CreditLimit As Global.System.Nullable(Of Decimal), ByVal Hold As Global.System.Nullable(Of Integer), ByVal ABTA As String, ByVal ATOL As String, ByVal IATA As String, ByVal Notes As String)
            Me.pmscom_UpdateCompanyProfileAsync(SessionId, CompanyRef, CompanyType, MarketSegment, Name, Address1, Area, Town, County, Country, PostCode, Telephone, Fax1, Fax2, Email, RegistrationNumber, ContactProfileRef, CreditFacility, CreditLimit, Hold, ABTA, ATOL, IATA, Notes, Nothing)
        End Sub
        
        ''' <summary>
        ''' Nullability is still applied from the blocking method's attributes, even though this
        ''' overload does not declare them.
        ''' </summary>
        Public Overloads Sub pmscom_UpdateCompanyProfileAsync(ByVal SessionId As String, ByVal CompanyRef As String, ByVal CompanyType As Global.System.Nullable(Of CompanyType), ByVal MarketSegment As String, ByVal Name As String, ByVal Address1 As String, ByVal Area As String, ByVal Town As String, ByVal County As String, ByVal Country As String, ByVal PostCode As String, ByVal Telephone As String, ByVal Fax1 As String, ByVal Fax2 As String, ByVal Email As String, ByVal RegistrationNumber As String, ByVal ContactProfileRef As String, ByVal CreditFacility As Global.System.Nullable(Of Integer), ByVal CreditLimit As Global.System.Nullable(Of Decimal), ByVal Hold As Global.System.Nullable(Of Integer), ByVal ABTA As String, ByVal ATOL As String, ByVal IATA As String, ByVal Notes As String, ByVal userState As Object)
            If (Me.pmscom_UpdateCompanyProfileOperationCompleted Is Nothing) Then
                Me.pmscom_UpdateCompanyProfileOperationCompleted = AddressOf Me.Onpmscom_UpdateCompanyProfileOperationCompleted
            End If
            ' This array must match the blocking method's order.
            Me.InvokeAsync("pmscom_UpdateCompanyProfile", New Object() {SessionId, CompanyRef, CompanyType, MarketSegment, Name, Address1, Area, Town, County, Country, PostCode, Telephone, Fax1, Fax2, Email, RegistrationNumber, ContactProfileRef, CreditFacility, CreditLimit, Hold, ABTA, ATOL, IATA, Notes}, Me.pmscom_UpdateCompanyProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the update outcome, or its error, to subscribed handlers.
        ''' </summary>
        Private Sub Onpmscom_UpdateCompanyProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmscom_UpdateCompanyProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmscom_UpdateCompanyProfileCompleted(Me, New pmscom_UpdateCompanyProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IncludeVirtuals is a plain Boolean and is always sent. siteList is ByRef, so the
        ''' caller's list is sent in the request and then replaced by the list the service returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RLXSOAP19/RLXSOAP19/pmscfg_LoadSiteIds", RequestNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", ResponseNamespace:="http://tempuri.org/RLXSOAP19/RLXSOAP19", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pmscfg_LoadSiteIds(ByVal SessionID As String, ByVal IncludeVirtuals As Boolean, ByRef siteList As SiteItems) As cResponse
            ' The result array holds the return value at index 0 and siteList at index 1.
            Dim results() As Object = Me.Invoke("pmscfg_LoadSiteIds", New Object() {SessionID, IncludeVirtuals, siteList})
            ' Overwrites the caller's variable with the returned list; after a fault Invoke throws
            ' first and the old list stays.
            siteList = CType(results(1),SiteItems)
            Return CType(results(0),cResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. siteList is ByVal, so the loaded sites must be read from
        ''' the completed event.
        ''' </summary>
        Public Overloads Sub pmscfg_LoadSiteIdsAsync(ByVal SessionID As String, ByVal IncludeVirtuals As Boolean, ByVal siteList As SiteItems)
            Me.pmscfg_LoadSiteIdsAsync(SessionID, IncludeVirtuals, siteList, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate setup as every other operation in the class.
        ''' </summary>
        Public Overloads Sub pmscfg_LoadSiteIdsAsync(ByVal SessionID As String, ByVal IncludeVirtuals As Boolean, ByVal siteList As SiteItems, ByVal userState As Object)
            If (Me.pmscfg_LoadSiteIdsOperationCompleted Is Nothing) Then
                Me.pmscfg_LoadSiteIdsOperationCompleted = AddressOf Me.Onpmscfg_LoadSiteIdsOperationCompleted
            End If
            ' The string must equal the attributed method's name so that namespaces and element
            ' names are applied.
            Me.InvokeAsync("pmscfg_LoadSiteIds", New Object() {SessionID, IncludeVirtuals, siteList}, Me.pmscfg_LoadSiteIdsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the site-list event only when it has handlers.
        ''' </summary>
        Private Sub Onpmscfg_LoadSiteIdsOperationCompleted(ByVal arg As Object)
            If (Not (Me.pmscfg_LoadSiteIdsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pmscfg_LoadSiteIdsCompleted(Me, New pmscfg_LoadSiteIdsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
