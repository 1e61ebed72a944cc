' Calls twenty SOAP loyalty operations, each via a blocking method that packs its string arguments
' into an array for Invoke and returns the first result as an XmlNode. Each operation also has two
' Async overloads and a Completed event: the shorter overload passes Nothing as user state, the
' longer caches a callback for InvokeAsync, and a private handler raises the event only if it has
' subscribers. The constructor reads the endpoint from settings. It works with the shadowed Url
' and UseDefaultCredentials properties and one flag so that a localhost endpoint on port 1024 or
' above gets default credentials, which are dropped when the URL leaves localhost unless set
' explicitly.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SydeDexLoyaltyService
    
    ''' <summary>
    ''' Inherits HTTP transport, XML serialization and the event-based async machinery from
    ''' SoapHttpClientProtocol. The binding attribute supplies the binding name and the XML
    ''' namespace that every operation attribute below repeats for its request and response
    ''' elements. DebuggerStepThrough makes the debugger step over these members rather than into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="StandardLoyaltyWSSoap", [Namespace]:="http://services.thesydedex.biz/StandardLoyaltyWS")>  _
    Public Class StandardLoyaltyWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' These completion callbacks, one per operation, start as Nothing. Each is filled in on
        ''' the first call of its operation's full Async overload. From then on, every async call of
        ''' that operation on this instance reuses the same delegate, which points at the matching
        ''' private On...OperationCompleted handler.
        ''' </summary>
        Private FindMembersV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for GetMemberV1Async; Nothing until that method first runs.
        ''' </summary>
        Private GetMemberV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RegisterMemberV1Async, created once on first use and then reused.
        ''' </summary>
        Private RegisterMemberV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RegisterMemberV2Async, bound lazily to its completion handler.
        ''' </summary>
        Private RegisterMemberV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for UpdateMemberV1Async; stays Nothing if that operation is never called
        ''' asynchronously.
        ''' </summary>
        Private UpdateMemberV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for UpdateMemberV2Async, set on its first call.
        ''' </summary>
        Private UpdateMemberV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ProcessSaleV1Async, shared by all of that operation's async calls on this
        ''' instance.
        ''' </summary>
        Private ProcessSaleV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GetAccountTransactionsV1Async, created lazily.
        ''' </summary>
        Private GetAccountTransactionsV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GetSaleDetailsV1Async, created lazily.
        ''' </summary>
        Private GetSaleDetailsV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CancelSaleV1Async, set once and reused.
        ''' </summary>
        Private CancelSaleV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RequestRewardV1Async, set once and reused.
        ''' </summary>
        Private RequestRewardV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CancelRewardV1Async; Nothing until first used.
        ''' </summary>
        Private CancelRewardV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RedeemRewardV1Async; Nothing until first used.
        ''' </summary>
        Private RedeemRewardV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for AddPointsV1Async, bound on first call to OnAddPointsV1OperationCompleted.
        ''' </summary>
        Private AddPointsV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for DeductPointsV1Async, bound on first call to
        ''' OnDeductPointsV1OperationCompleted.
        ''' </summary>
        Private DeductPointsV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ListAllExceptionV1Async, created lazily.
        ''' </summary>
        Private ListAllExceptionV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for LoginV1Async, created lazily.
        ''' </summary>
        Private LoginV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for FindMembersTestAsync, created lazily.
        ''' </summary>
        Private FindMembersTestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for BurnRewardsV1Async, set once and reused.
        ''' </summary>
        Private BurnRewardsV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for CommitPendingSaleV1Async, set once and reused.
        ''' </summary>
        Private CommitPendingSaleV1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials counts as a deliberate choice. It is False only
        ''' after the constructor turned default credentials on by itself for a local endpoint. Any
        ''' assignment through the shadowed UseDefaultCredentials property, or a non-local starting
        ''' URL, makes it True. The Url setter drops default credentials only while this flag is
        ''' False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint URL from the application's settings and sets the initial credential
        ''' mode from it. A settings value that is not an absolute URI makes
        ''' IsLocalFileSystemWebService throw UriFormatException here. A value of Nothing is treated
        ''' as non-local.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigned through the shadowed Url property, so the credential check in its setter
            ' also runs during construction.
            Me.Url = Global.SoapApis.My.MySettings.Default.PosLink_SydeDexLoyaltyService_StandardLoyaltyWS
            ' A localhost URL on port 8080 takes this branch. A localhost URL on port 80, or any
            ' other host, takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Going through the shadowed property also sets the flag to True as a side effect,
                ' which the next line undoes.
                Me.UseDefaultCredentials = true
                ' Must come after the assignment above. It marks default credentials as automatic,
                ' so a later Url change to a non-local host can still switch them off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting endpoint the credential setting counts as chosen, so
                ' later Url changes leave UseDefaultCredentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url, so every assignment made through a reference typed as this class
        ''' passes through the credential check. Code holding the instance as the base type goes
        ''' straight to the base property, because Shadows members are not overridable dispatch.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current endpoint is local, default
                ' credentials were switched on automatically, and the new value is not local.
                ' Example: constructed with a localhost URL on port 8080 and then given a URL for
                ' another host, the flag is still False, so default credentials are turned off.
                ' Had the caller set UseDefaultCredentials in between, nothing would change.
                ' Because AndAlso stops early, the new value is parsed only when the first two
                ' conditions hold.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written to MyBase so the explicit-choice flag stays False; going through
                    ' Me.UseDefaultCredentials would mark it True.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored last, because the check above reads the previous URL from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base property so that any assignment by a caller, True or False, is recorded
        ''' as a deliberate choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Only the constructor sets this back to False. After any assignment here, Url
                ' changes no longer touch credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised by its operation's private handler when the Async call
        ''' finishes. The handler builds event args only if a subscriber exists at that moment, so a
        ''' subscriber added after completion misses that result.
        ''' </summary>
        Public Event FindMembersV1Completed As FindMembersV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when GetMemberV1Async finishes, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Public Event GetMemberV1Completed As GetMemberV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when RegisterMemberV1Async finishes.
        ''' </summary>
        Public Event RegisterMemberV1Completed As RegisterMemberV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when RegisterMemberV2Async finishes.
        ''' </summary>
        Public Event RegisterMemberV2Completed As RegisterMemberV2CompletedEventHandler
        
        ''' <summary>
        ''' Raised when UpdateMemberV1Async finishes.
        ''' </summary>
        Public Event UpdateMemberV1Completed As UpdateMemberV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when UpdateMemberV2Async finishes.
        ''' </summary>
        Public Event UpdateMemberV2Completed As UpdateMemberV2CompletedEventHandler
        
        ''' <summary>
        ''' Raised when ProcessSaleV1Async finishes; subscribe before starting the sale call.
        ''' </summary>
        Public Event ProcessSaleV1Completed As ProcessSaleV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when GetAccountTransactionsV1Async finishes.
        ''' </summary>
        Public Event GetAccountTransactionsV1Completed As GetAccountTransactionsV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when GetSaleDetailsV1Async finishes.
        ''' </summary>
        Public Event GetSaleDetailsV1Completed As GetSaleDetailsV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when CancelSaleV1Async finishes.
        ''' </summary>
        Public Event CancelSaleV1Completed As CancelSaleV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when RequestRewardV1Async finishes.
        ''' </summary>
        Public Event RequestRewardV1Completed As RequestRewardV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when CancelRewardV1Async finishes.
        ''' </summary>
        Public Event CancelRewardV1Completed As CancelRewardV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when RedeemRewardV1Async finishes.
        ''' </summary>
        Public Event RedeemRewardV1Completed As RedeemRewardV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when AddPointsV1Async finishes.
        ''' </summary>
        Public Event AddPointsV1Completed As AddPointsV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when DeductPointsV1Async finishes.
        ''' </summary>
        Public Event DeductPointsV1Completed As DeductPointsV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when ListAllExceptionV1Async finishes.
        ''' </summary>
        Public Event ListAllExceptionV1Completed As ListAllExceptionV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when LoginV1Async finishes.
        ''' </summary>
        Public Event LoginV1Completed As LoginV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when FindMembersTestAsync finishes.
        ''' </summary>
        Public Event FindMembersTestCompleted As FindMembersTestCompletedEventHandler
        
        ''' <summary>
        ''' Raised when BurnRewardsV1Async finishes.
        ''' </summary>
        Public Event BurnRewardsV1Completed As BurnRewardsV1CompletedEventHandler
        
        ''' <summary>
        ''' Raised when CommitPendingSaleV1Async finishes.
        ''' </summary>
        Public Event CommitPendingSaleV1Completed As CommitPendingSaleV1CompletedEventHandler
        
        ''' <summary>
        ''' Binds the method to the FindMembersV1 SOAP action in document/literal wrapped style. The
        ''' arguments become child elements of a wrapper element named after the operation, each
        ''' element named after its parameter, so renaming a parameter changes the XML sent. The
        ''' async overloads below carry no attribute of their own; they reach this one through the
        ''' operation name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/FindMembersV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindMembersV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionDateTime As String, ByVal cardNumber As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal dateOfBirth As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal phoneNumber As String, ByVal emailAddress As String, ByVal externalAccountNumber As String) As System.Xml.XmlNode
            ' Base Invoke finds this method's metadata by the string name and serializes the array
            ' by position. The array must therefore list all twenty parameters in declared order.
            ' A SOAP fault from the service surfaces here as a thrown SoapException.
            Dim results() As Object = Me.Invoke("FindMembersV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionDateTime, cardNumber, firstName, surname, secondSurname, dateOfBirth, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, phoneNumber, emailAddress, externalAccountNumber})
            ' The single return value sits at index 0. An object of any other type would fail this
            ' cast with InvalidCastException.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Starts the same search with no user state; results arrive only through
        ''' FindMembersV1Completed.
        ''' </summary>
        Public Overloads Sub FindMembersV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionDateTime As String, ByVal cardNumber As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal dateOfBirth As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal phoneNumber As String, ByVal emailAddress As String, ByVal externalAccountNumber As String)
            Me.FindMembersV1Async(tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionDateTime, cardNumber, firstName, surname, secondSurname, dateOfBirth, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, phoneNumber, emailAddress, externalAccountNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels with the call and comes back in the event args. It lets one subscriber
        ''' tell concurrent searches apart and lets CancelAsync target this call.
        ''' </summary>
        Public Overloads Sub FindMembersV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionDateTime As String, ByVal cardNumber As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal dateOfBirth As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal phoneNumber As String, ByVal emailAddress As String, ByVal externalAccountNumber As String, ByVal userState As Object)
            ' Created on first use only; later calls reuse the cached delegate, so one handler
            ' serves every FindMembersV1Async call.
            If (Me.FindMembersV1OperationCompleted Is Nothing) Then
                Me.FindMembersV1OperationCompleted = AddressOf Me.OnFindMembersV1OperationCompleted
            End If
            ' Returns at once while the request runs in the background. The base class later
            ' invokes the cached callback, through the synchronization context captured when the
            ' call started, with an InvokeCompletedEventArgs carrying results, error, cancel flag
            ' and userState.
            Me.InvokeAsync("FindMembersV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionDateTime, cardNumber, firstName, surname, secondSurname, dateOfBirth, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, phoneNumber, emailAddress, externalAccountNumber}, Me.FindMembersV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Object because SendOrPostCallback passes a single untyped argument.
        ''' </summary>
        Private Sub OnFindMembersV1OperationCompleted(ByVal arg As Object)
            ' Tests the hidden delegate field behind the event. With no subscribers, the
            ' completion is dropped, including any error.
            If (Not (Me.FindMembersV1CompletedEvent) Is Nothing) Then
                ' The cast holds because this handler is reached only through the callback handed
                ' to InvokeAsync above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the four base values into the operation-specific args type, with this
                ' proxy as sender.
                RaiseEvent FindMembersV1Completed(Me, New FindMembersV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same wrapped literal binding as the other operations, for the GetMemberV1
        ''' action. It takes seven strings and, unlike FindMembersV1, puts cardNumber before
        ''' siteNumber.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/GetMemberV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMemberV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionDateTime As String) As System.Xml.XmlNode
            ' The array mirrors the parameter list exactly, with cardNumber fourth. Swapping
            ' entries would send values under the wrong element names without any compile error.
            Dim results() As Object = Me.Invoke("GetMemberV1", New Object() {tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, transactionDateTime})
            ' Index 0 is the deserialized response; an unexpected type fails this cast at run
            ' time.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Delegates with Nothing as user state, so this completion cannot be matched to its call
        ''' by state.
        ''' </summary>
        Public Overloads Sub GetMemberV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionDateTime As String)
            Me.GetMemberV1Async(tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, transactionDateTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async form: the lookup runs in the background and reports through
        ''' GetMemberV1Completed.
        ''' </summary>
        Public Overloads Sub GetMemberV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionDateTime As String, ByVal userState As Object)
            ' One-time binding of the callback to OnGetMemberV1OperationCompleted.
            If (Me.GetMemberV1OperationCompleted Is Nothing) Then
                Me.GetMemberV1OperationCompleted = AddressOf Me.OnGetMemberV1OperationCompleted
            End If
            ' The operation name string must match the blocking method's name, or the base class
            ' cannot find its SOAP metadata.
            Me.InvokeAsync("GetMemberV1", New Object() {tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, transactionDateTime}, Me.GetMemberV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the GetMemberV1 call, whether or not it succeeded.
        ''' </summary>
        Private Sub OnGetMemberV1OperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody listens.
            If (Not (Me.GetMemberV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through unchanged, so subscribers must check them
                ' before reading the result.
                RaiseEvent GetMemberV1Completed(Me, New GetMemberV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds the RegisterMemberV1 action. Its 54 string parameters cover site and terminal
        ''' context, personal details, five address lines, three phone numbers, and contact
        ''' permissions in loyalty, non-loyalty and third-party groups, each with four channels plus
        ''' a preferred one. The list ends with account extras. No conversion happens in this class,
        ''' so flags and dates are sent as whatever text the caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/RegisterMemberV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterMemberV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountNumber As String, ByVal externalAccountCode As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal homeStore As String) As System.Xml.XmlNode
            ' Passes all 54 values in declared order. password and tokenPassword go in the same
            ' request body as the other fields; this class gives them no handling of their own.
            Dim results() As Object = Me.Invoke("RegisterMemberV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountNumber, externalAccountCode, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, homeStore})
            ' Returns the response body from index 0 as an XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Short overload that forwards all 54 arguments plus Nothing for user state.
        ''' </summary>
        Public Overloads Sub RegisterMemberV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountNumber As String, ByVal externalAccountCode As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal homeStore As String)
            Me.RegisterMemberV1Async(tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountNumber, externalAccountCode, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, homeStore, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload with userState as the 55th argument. Its first 54 parameters must stay
        ''' identical to the short overload's, because the short one forwards them by position.
        ''' </summary>
        Public Overloads Sub RegisterMemberV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountNumber As String, ByVal externalAccountCode As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal homeStore As String, ByVal userState As Object)
            ' The first async registration on this instance creates the callback; later ones reuse
            ' it.
            If (Me.RegisterMemberV1OperationCompleted Is Nothing) Then
                Me.RegisterMemberV1OperationCompleted = AddressOf Me.OnRegisterMemberV1OperationCompleted
            End If
            ' Uses the same 54-element array as the blocking call. A parameter added to the
            ' operation must go into the signature, the forwarding call and both arrays together.
            Me.InvokeAsync("RegisterMemberV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountNumber, externalAccountCode, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, homeStore}, Me.RegisterMemberV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for RegisterMemberV1Async.
        ''' </summary>
        Private Sub OnRegisterMemberV1OperationCompleted(ByVal arg As Object)
            ' A Nothing event field means no subscriber, so no args are built.
            If (Not (Me.RegisterMemberV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RegisterMemberV1Completed with this proxy as sender.
                RaiseEvent RegisterMemberV1Completed(Me, New RegisterMemberV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds RegisterMemberV2. It keeps 54 parameters but differs from RegisterMemberV1 in two
        ''' places: a single externalAccountArray replaces externalAccountNumber and
        ''' externalAccountCode at position 32, and saleTransRef is inserted before homeStore.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/RegisterMemberV2", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterMemberV2(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountArray As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal saleTransRef As String, ByVal homeStore As String) As System.Xml.XmlNode
            ' The array follows the V2 order, with saleTransRef as element 53 and homeStore as 54.
            ' Copying the V1 array here would shift every value after position 31.
            Dim results() As Object = Me.Invoke("RegisterMemberV2", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountArray, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, saleTransRef, homeStore})
            ' Returns the response body node from index 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards to the long overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub RegisterMemberV2Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountArray As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal saleTransRef As String, ByVal homeStore As String)
            Me.RegisterMemberV2Async(tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountArray, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, saleTransRef, homeStore, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload, taking userState after homeStore.
        ''' </summary>
        Public Overloads Sub RegisterMemberV2Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountArray As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal saleTransRef As String, ByVal homeStore As String, ByVal userState As Object)
            ' Creates the RegisterMemberV2 callback on first use.
            If (Me.RegisterMemberV2OperationCompleted Is Nothing) Then
                Me.RegisterMemberV2OperationCompleted = AddressOf Me.OnRegisterMemberV2OperationCompleted
            End If
            ' Starts the V2 registration in the background with the same positional array as the
            ' blocking call.
            Me.InvokeAsync("RegisterMemberV2", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountArray, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, saleTransRef, homeStore}, Me.RegisterMemberV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles RegisterMemberV2 completions posted by the base class.
        ''' </summary>
        Private Sub OnRegisterMemberV2OperationCompleted(ByVal arg As Object)
            ' Builds no event args when there is no subscriber.
            If (Not (Me.RegisterMemberV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RegisterMemberV2Completed with the unwrapped completion data.
                RaiseEvent RegisterMemberV2Completed(Me, New RegisterMemberV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds UpdateMemberV1. Its 54 parameters match RegisterMemberV1 name for name and
        ''' position for position; only the SOAP action and operation name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/UpdateMemberV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMemberV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountNumber As String, ByVal externalAccountCode As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal homeStore As String) As System.Xml.XmlNode
            ' The operation name string selects this method's metadata; the array has the same
            ' shape as RegisterMemberV1's.
            Dim results() As Object = Me.Invoke("UpdateMemberV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountNumber, externalAccountCode, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, homeStore})
            ' Returns index 0 as an XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub UpdateMemberV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountNumber As String, ByVal externalAccountCode As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal homeStore As String)
            Me.UpdateMemberV1Async(tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountNumber, externalAccountCode, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, homeStore, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload; userState follows homeStore.
        ''' </summary>
        Public Overloads Sub UpdateMemberV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountNumber As String, ByVal externalAccountCode As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal homeStore As String, ByVal userState As Object)
            ' Caches the UpdateMemberV1 callback on first use.
            If (Me.UpdateMemberV1OperationCompleted Is Nothing) Then
                Me.UpdateMemberV1OperationCompleted = AddressOf Me.OnUpdateMemberV1OperationCompleted
            End If
            ' Sends the update in the background. The name string must stay "UpdateMemberV1", or
            ' the call would use another operation's metadata or fail the lookup.
            Me.InvokeAsync("UpdateMemberV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountNumber, externalAccountCode, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, homeStore}, Me.UpdateMemberV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UpdateMemberV1Async.
        ''' </summary>
        Private Sub OnUpdateMemberV1OperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers.
            If (Not (Me.UpdateMemberV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdateMemberV1Completed.
                RaiseEvent UpdateMemberV1Completed(Me, New UpdateMemberV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds UpdateMemberV2, which has the same 54-parameter layout as RegisterMemberV2:
        ''' externalAccountArray at position 32 and saleTransRef just before homeStore.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/UpdateMemberV2", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMemberV2(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountArray As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal saleTransRef As String, ByVal homeStore As String) As System.Xml.XmlNode
            ' Keeps the V2 element order, so externalAccountArray is the 32nd value and
            ' saleTransRef the 53rd.
            Dim results() As Object = Me.Invoke("UpdateMemberV2", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountArray, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, saleTransRef, homeStore})
            ' Returns index 0 as an XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards to the long overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub UpdateMemberV2Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountArray As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal saleTransRef As String, ByVal homeStore As String)
            Me.UpdateMemberV2Async(tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountArray, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, saleTransRef, homeStore, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload with userState as the final argument.
        ''' </summary>
        Public Overloads Sub UpdateMemberV2Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal dateOfApplication As String, ByVal cardNumber As String, ByVal accountType As String, ByVal title As String, ByVal firstName As String, ByVal surname As String, ByVal secondSurname As String, ByVal addressLine1 As String, ByVal addressLine2 As String, ByVal addressLine3 As String, ByVal addressLine4 As String, ByVal addressLine5 As String, ByVal postCode As String, ByVal countryCode As String, ByVal cultureCode As String, ByVal emailAddress As String, ByVal homePhone As String, ByVal mobilePhone As String, ByVal workPhone As String, ByVal gender As String, ByVal dateOfBirth As String, ByVal password As String, ByVal mediaCode As String, ByVal externalAccountArray As String, ByVal allowLoyaltyContactMail As String, ByVal allowLoyaltyContactEmail As String, ByVal allowLoyaltyContactPhone As String, ByVal allowLoyaltyContactSMS As String, ByVal preferredLoyaltyContact As String, ByVal allowNonLoyaltyContactMail As String, ByVal allowNonLoyaltyContactEmail As String, ByVal allowNonLoyaltyContactPhone As String, ByVal allowNonLoyaltyContactSMS As String, ByVal preferredNonLoyaltyContact As String, ByVal allowThirdPartyContactMail As String, ByVal allowThirdPartyContactEmail As String, ByVal allowThirdPartyContactPhone As String, ByVal allowThirdPartyContactSMS As String, ByVal preferredThirdPartyContact As String, ByVal termsAcceptedDate As String, ByVal employeeNumber As String, ByVal employerCode As String, ByVal customData As String, ByVal sendWelcomeEmail As String, ByVal saleTransRef As String, ByVal homeStore As String, ByVal userState As Object)
            ' Creates the UpdateMemberV2 callback once.
            If (Me.UpdateMemberV2OperationCompleted Is Nothing) Then
                Me.UpdateMemberV2OperationCompleted = AddressOf Me.OnUpdateMemberV2OperationCompleted
            End If
            ' Starts the V2 update in the background; the array matches the blocking method
            ' exactly.
            Me.InvokeAsync("UpdateMemberV2", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, dateOfApplication, cardNumber, accountType, title, firstName, surname, secondSurname, addressLine1, addressLine2, addressLine3, addressLine4, addressLine5, postCode, countryCode, cultureCode, emailAddress, homePhone, mobilePhone, workPhone, gender, dateOfBirth, password, mediaCode, externalAccountArray, allowLoyaltyContactMail, allowLoyaltyContactEmail, allowLoyaltyContactPhone, allowLoyaltyContactSMS, preferredLoyaltyContact, allowNonLoyaltyContactMail, allowNonLoyaltyContactEmail, allowNonLoyaltyContactPhone, allowNonLoyaltyContactSMS, preferredNonLoyaltyContact, allowThirdPartyContactMail, allowThirdPartyContactEmail, allowThirdPartyContactPhone, allowThirdPartyContactSMS, preferredThirdPartyContact, termsAcceptedDate, employeeNumber, employerCode, customData, sendWelcomeEmail, saleTransRef, homeStore}, Me.UpdateMemberV2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UpdateMemberV2Async.
        ''' </summary>
        Private Sub OnUpdateMemberV2OperationCompleted(ByVal arg As Object)
            ' Exits quietly when no one subscribed.
            If (Not (Me.UpdateMemberV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdateMemberV2Completed.
                RaiseEvent UpdateMemberV2Completed(Me, New UpdateMemberV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds ProcessSaleV1, which takes 23 strings: context, the simulate and offlineFlag
        ''' switches, totals, payment details, vouchers, pointsToRedeem and four basket strings.
        ''' Amounts are sent as caller-formatted text, so decimal separators and precision are
        ''' whatever the caller produced.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/ProcessSaleV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessSaleV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal simulate As String, ByVal offlineFlag As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal totalSpend As String, ByVal totalSalesTax As String, ByVal grossBasketValue As String, ByVal loyaltyCardEntrySource As String, ByVal paymentType As String, ByVal discountValue As String, ByVal vouchers As String, ByVal pointsToRedeem As String, ByVal basket1 As String, ByVal basket2 As String, ByVal basket3 As String, ByVal basket4 As String) As System.Xml.XmlNode
            ' simulate and offlineFlag come right after schemaRef, then cardNumber before
            ' siteNumber. The array must keep exactly that sequence, through basket4 as the 23rd
            ' value.
            Dim results() As Object = Me.Invoke("ProcessSaleV1", New Object() {tokenPassword, transRef, schemaRef, simulate, offlineFlag, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, totalSpend, totalSalesTax, grossBasketValue, loyaltyCardEntrySource, paymentType, discountValue, vouchers, pointsToRedeem, basket1, basket2, basket3, basket4})
            ' Returns the sale response from index 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards all 23 arguments with Nothing for user state.
        ''' </summary>
        Public Overloads Sub ProcessSaleV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal simulate As String, ByVal offlineFlag As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal totalSpend As String, ByVal totalSalesTax As String, ByVal grossBasketValue As String, ByVal loyaltyCardEntrySource As String, ByVal paymentType As String, ByVal discountValue As String, ByVal vouchers As String, ByVal pointsToRedeem As String, ByVal basket1 As String, ByVal basket2 As String, ByVal basket3 As String, ByVal basket4 As String)
            Me.ProcessSaleV1Async(tokenPassword, transRef, schemaRef, simulate, offlineFlag, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, totalSpend, totalSalesTax, grossBasketValue, loyaltyCardEntrySource, paymentType, discountValue, vouchers, pointsToRedeem, basket1, basket2, basket3, basket4, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload; userState is the 24th argument.
        ''' </summary>
        Public Overloads Sub ProcessSaleV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal simulate As String, ByVal offlineFlag As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal totalSpend As String, ByVal totalSalesTax As String, ByVal grossBasketValue As String, ByVal loyaltyCardEntrySource As String, ByVal paymentType As String, ByVal discountValue As String, ByVal vouchers As String, ByVal pointsToRedeem As String, ByVal basket1 As String, ByVal basket2 As String, ByVal basket3 As String, ByVal basket4 As String, ByVal userState As Object)
            ' Binds the ProcessSaleV1 callback on first use.
            If (Me.ProcessSaleV1OperationCompleted Is Nothing) Then
                Me.ProcessSaleV1OperationCompleted = AddressOf Me.OnProcessSaleV1OperationCompleted
            End If
            ' Starts the sale call in the background; it returns before the service has answered.
            Me.InvokeAsync("ProcessSaleV1", New Object() {tokenPassword, transRef, schemaRef, simulate, offlineFlag, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, totalSpend, totalSalesTax, grossBasketValue, loyaltyCardEntrySource, paymentType, discountValue, vouchers, pointsToRedeem, basket1, basket2, basket3, basket4}, Me.ProcessSaleV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ProcessSaleV1Async.
        ''' </summary>
        Private Sub OnProcessSaleV1OperationCompleted(ByVal arg As Object)
            ' Without subscribers, the sale result or error is discarded.
            If (Not (Me.ProcessSaleV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ProcessSaleV1Completed with results, error, cancel flag and user state.
                RaiseEvent ProcessSaleV1Completed(Me, New ProcessSaleV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds GetAccountTransactionsV1, which takes ten strings. The date range is given by
        ''' transactionDateTimeFrom and transactionDateTimeTo, and maxRecords is passed as text
        ''' rather than a number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/GetAccountTransactionsV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountTransactionsV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal memberIdentifier As String, ByVal cardNumber As String, ByVal accountOrCard As String, ByVal transactionDateTimeFrom As String, ByVal transactionDateTimeTo As String, ByVal transactionType As String, ByVal maxRecords As String) As System.Xml.XmlNode
            ' Values go in declared order, with memberIdentifier fourth and maxRecords last.
            Dim results() As Object = Me.Invoke("GetAccountTransactionsV1", New Object() {tokenPassword, transRef, schemaRef, memberIdentifier, cardNumber, accountOrCard, transactionDateTimeFrom, transactionDateTimeTo, transactionType, maxRecords})
            ' Returns index 0 as an XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub GetAccountTransactionsV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal memberIdentifier As String, ByVal cardNumber As String, ByVal accountOrCard As String, ByVal transactionDateTimeFrom As String, ByVal transactionDateTimeTo As String, ByVal transactionType As String, ByVal maxRecords As String)
            Me.GetAccountTransactionsV1Async(tokenPassword, transRef, schemaRef, memberIdentifier, cardNumber, accountOrCard, transactionDateTimeFrom, transactionDateTimeTo, transactionType, maxRecords, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload; userState follows maxRecords.
        ''' </summary>
        Public Overloads Sub GetAccountTransactionsV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal memberIdentifier As String, ByVal cardNumber As String, ByVal accountOrCard As String, ByVal transactionDateTimeFrom As String, ByVal transactionDateTimeTo As String, ByVal transactionType As String, ByVal maxRecords As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetAccountTransactionsV1OperationCompleted Is Nothing) Then
                Me.GetAccountTransactionsV1OperationCompleted = AddressOf Me.OnGetAccountTransactionsV1OperationCompleted
            End If
            ' Starts the transaction query in the background.
            Me.InvokeAsync("GetAccountTransactionsV1", New Object() {tokenPassword, transRef, schemaRef, memberIdentifier, cardNumber, accountOrCard, transactionDateTimeFrom, transactionDateTimeTo, transactionType, maxRecords}, Me.GetAccountTransactionsV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetAccountTransactionsV1Async.
        ''' </summary>
        Private Sub OnGetAccountTransactionsV1OperationCompleted(ByVal arg As Object)
            ' Does nothing when the event has no handlers.
            If (Not (Me.GetAccountTransactionsV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetAccountTransactionsV1Completed.
                RaiseEvent GetAccountTransactionsV1Completed(Me, New GetAccountTransactionsV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds GetSaleDetailsV1, which takes only the common three strings plus transactionID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/GetSaleDetailsV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSaleDetailsV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal transactionID As String) As System.Xml.XmlNode
            ' Four-element array in parameter order.
            Dim results() As Object = Me.Invoke("GetSaleDetailsV1", New Object() {tokenPassword, transRef, schemaRef, transactionID})
            ' Returns the sale details node from index 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub GetSaleDetailsV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal transactionID As String)
            Me.GetSaleDetailsV1Async(tokenPassword, transRef, schemaRef, transactionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload carrying userState.
        ''' </summary>
        Public Overloads Sub GetSaleDetailsV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal transactionID As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetSaleDetailsV1OperationCompleted Is Nothing) Then
                Me.GetSaleDetailsV1OperationCompleted = AddressOf Me.OnGetSaleDetailsV1OperationCompleted
            End If
            ' Starts the lookup in the background.
            Me.InvokeAsync("GetSaleDetailsV1", New Object() {tokenPassword, transRef, schemaRef, transactionID}, Me.GetSaleDetailsV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetSaleDetailsV1Async.
        ''' </summary>
        Private Sub OnGetSaleDetailsV1OperationCompleted(ByVal arg As Object)
            ' Skips the event when no one is listening.
            If (Not (Me.GetSaleDetailsV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetSaleDetailsV1Completed.
                RaiseEvent GetSaleDetailsV1Completed(Me, New GetSaleDetailsV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds CancelSaleV1, which takes eight strings. Unlike ProcessSaleV1 it has no
        ''' cardNumber; a sale here is identified by site, terminal, date-time and transaction
        ''' number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/CancelSaleV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelSaleV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal offlineFlag As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String) As System.Xml.XmlNode
            ' offlineFlag is the fourth value and transactionNumber the last.
            Dim results() As Object = Me.Invoke("CancelSaleV1", New Object() {tokenPassword, transRef, schemaRef, offlineFlag, siteNumber, terminalNumber, transactionDateTime, transactionNumber})
            ' Returns index 0 as an XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub CancelSaleV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal offlineFlag As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String)
            Me.CancelSaleV1Async(tokenPassword, transRef, schemaRef, offlineFlag, siteNumber, terminalNumber, transactionDateTime, transactionNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload with userState.
        ''' </summary>
        Public Overloads Sub CancelSaleV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal offlineFlag As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.CancelSaleV1OperationCompleted Is Nothing) Then
                Me.CancelSaleV1OperationCompleted = AddressOf Me.OnCancelSaleV1OperationCompleted
            End If
            ' Starts the cancellation in the background.
            Me.InvokeAsync("CancelSaleV1", New Object() {tokenPassword, transRef, schemaRef, offlineFlag, siteNumber, terminalNumber, transactionDateTime, transactionNumber}, Me.CancelSaleV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CancelSaleV1Async.
        ''' </summary>
        Private Sub OnCancelSaleV1OperationCompleted(ByVal arg As Object)
            ' Returns without raising anything if there is no subscriber.
            If (Not (Me.CancelSaleV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CancelSaleV1Completed.
                RaiseEvent CancelSaleV1Completed(Me, New CancelSaleV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds RequestRewardV1, which takes fifteen strings. quantity and rewardValue are sent as
        ''' text, and the external account number and code come before referenceCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/RequestRewardV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RequestRewardV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal cardNumber As String, ByVal rewardTypeCode As String, ByVal quantity As String, ByVal rewardValue As String, ByVal externalAccountNumber As String, ByVal externalAccountCode As String, ByVal referenceCode As String) As System.Xml.XmlNode
            ' Keeps the parameter order, with rewardTypeCode tenth and referenceCode fifteenth.
            Dim results() As Object = Me.Invoke("RequestRewardV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, cardNumber, rewardTypeCode, quantity, rewardValue, externalAccountNumber, externalAccountCode, referenceCode})
            ' Returns the reward response from index 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub RequestRewardV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal cardNumber As String, ByVal rewardTypeCode As String, ByVal quantity As String, ByVal rewardValue As String, ByVal externalAccountNumber As String, ByVal externalAccountCode As String, ByVal referenceCode As String)
            Me.RequestRewardV1Async(tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, cardNumber, rewardTypeCode, quantity, rewardValue, externalAccountNumber, externalAccountCode, referenceCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload; userState is the 16th argument.
        ''' </summary>
        Public Overloads Sub RequestRewardV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal cardNumber As String, ByVal rewardTypeCode As String, ByVal quantity As String, ByVal rewardValue As String, ByVal externalAccountNumber As String, ByVal externalAccountCode As String, ByVal referenceCode As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.RequestRewardV1OperationCompleted Is Nothing) Then
                Me.RequestRewardV1OperationCompleted = AddressOf Me.OnRequestRewardV1OperationCompleted
            End If
            ' Starts the reward request in the background.
            Me.InvokeAsync("RequestRewardV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, cardNumber, rewardTypeCode, quantity, rewardValue, externalAccountNumber, externalAccountCode, referenceCode}, Me.RequestRewardV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for RequestRewardV1Async.
        ''' </summary>
        Private Sub OnRequestRewardV1OperationCompleted(ByVal arg As Object)
            ' Drops the completion if nobody subscribed.
            If (Not (Me.RequestRewardV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RequestRewardV1Completed.
                RaiseEvent RequestRewardV1Completed(Me, New RequestRewardV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds CancelRewardV1, which takes eleven strings and identifies the reward by both
        ''' voucherNumber and transactionID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/CancelRewardV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelRewardV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal cardNumber As String, ByVal voucherNumber As String, ByVal transactionID As String) As System.Xml.XmlNode
            ' Array in declared order, with transactionID last.
            Dim results() As Object = Me.Invoke("CancelRewardV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, cardNumber, voucherNumber, transactionID})
            ' Returns index 0 as an XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub CancelRewardV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal cardNumber As String, ByVal voucherNumber As String, ByVal transactionID As String)
            Me.CancelRewardV1Async(tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, cardNumber, voucherNumber, transactionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload with userState after transactionID.
        ''' </summary>
        Public Overloads Sub CancelRewardV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal cardNumber As String, ByVal voucherNumber As String, ByVal transactionID As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.CancelRewardV1OperationCompleted Is Nothing) Then
                Me.CancelRewardV1OperationCompleted = AddressOf Me.OnCancelRewardV1OperationCompleted
            End If
            ' Starts the reward cancellation in the background.
            Me.InvokeAsync("CancelRewardV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, cardNumber, voucherNumber, transactionID}, Me.CancelRewardV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CancelRewardV1Async.
        ''' </summary>
        Private Sub OnCancelRewardV1OperationCompleted(ByVal arg As Object)
            ' No subscriber means no event.
            If (Not (Me.CancelRewardV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CancelRewardV1Completed.
                RaiseEvent CancelRewardV1Completed(Me, New CancelRewardV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds RedeemRewardV1. Its ten parameters match CancelRewardV1's first ten, with no
        ''' transactionID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/RedeemRewardV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RedeemRewardV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal cardNumber As String, ByVal voucherNumber As String) As System.Xml.XmlNode
            ' voucherNumber is the last of the ten values.
            Dim results() As Object = Me.Invoke("RedeemRewardV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, cardNumber, voucherNumber})
            ' Returns index 0 as an XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub RedeemRewardV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal cardNumber As String, ByVal voucherNumber As String)
            Me.RedeemRewardV1Async(tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, cardNumber, voucherNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload with userState.
        ''' </summary>
        Public Overloads Sub RedeemRewardV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal cardNumber As String, ByVal voucherNumber As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.RedeemRewardV1OperationCompleted Is Nothing) Then
                Me.RedeemRewardV1OperationCompleted = AddressOf Me.OnRedeemRewardV1OperationCompleted
            End If
            ' Starts the redemption in the background.
            Me.InvokeAsync("RedeemRewardV1", New Object() {tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, cardNumber, voucherNumber}, Me.RedeemRewardV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for RedeemRewardV1Async.
        ''' </summary>
        Private Sub OnRedeemRewardV1OperationCompleted(ByVal arg As Object)
            ' Exits when there is no subscriber.
            If (Not (Me.RedeemRewardV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RedeemRewardV1Completed.
                RaiseEvent RedeemRewardV1Completed(Me, New RedeemRewardV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds AddPointsV1, which takes thirteen strings: points and spend go as text, and
        ''' walletNumbers as one string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/AddPointsV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPointsV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal addPointsCode As String, ByVal points As String, ByVal spend As String, ByVal walletNumbers As String) As System.Xml.XmlNode
            ' cardNumber is the fourth value, and addPointsCode, points, spend and walletNumbers
            ' close the array.
            Dim results() As Object = Me.Invoke("AddPointsV1", New Object() {tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, addPointsCode, points, spend, walletNumbers})
            ' Returns the points response from index 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub AddPointsV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal addPointsCode As String, ByVal points As String, ByVal spend As String, ByVal walletNumbers As String)
            Me.AddPointsV1Async(tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, addPointsCode, points, spend, walletNumbers, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload; userState is the 14th argument.
        ''' </summary>
        Public Overloads Sub AddPointsV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal addPointsCode As String, ByVal points As String, ByVal spend As String, ByVal walletNumbers As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.AddPointsV1OperationCompleted Is Nothing) Then
                Me.AddPointsV1OperationCompleted = AddressOf Me.OnAddPointsV1OperationCompleted
            End If
            ' Starts the points addition in the background.
            Me.InvokeAsync("AddPointsV1", New Object() {tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, addPointsCode, points, spend, walletNumbers}, Me.AddPointsV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for AddPointsV1Async.
        ''' </summary>
        Private Sub OnAddPointsV1OperationCompleted(ByVal arg As Object)
            ' Discards the completion when unobserved.
            If (Not (Me.AddPointsV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises AddPointsV1Completed.
                RaiseEvent AddPointsV1Completed(Me, New AddPointsV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds DeductPointsV1. Its thirteen parameters have the same names and order as
        ''' AddPointsV1's, including one named addPointsCode, so the request carries an element of
        ''' that name for this operation too.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/DeductPointsV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeductPointsV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal addPointsCode As String, ByVal points As String, ByVal spend As String, ByVal walletNumbers As String) As System.Xml.XmlNode
            ' Same array layout as AddPointsV1; only the operation name string differs.
            Dim results() As Object = Me.Invoke("DeductPointsV1", New Object() {tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, addPointsCode, points, spend, walletNumbers})
            ' Returns index 0 as an XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub DeductPointsV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal addPointsCode As String, ByVal points As String, ByVal spend As String, ByVal walletNumbers As String)
            Me.DeductPointsV1Async(tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, addPointsCode, points, spend, walletNumbers, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload with userState.
        ''' </summary>
        Public Overloads Sub DeductPointsV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal addPointsCode As String, ByVal points As String, ByVal spend As String, ByVal walletNumbers As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.DeductPointsV1OperationCompleted Is Nothing) Then
                Me.DeductPointsV1OperationCompleted = AddressOf Me.OnDeductPointsV1OperationCompleted
            End If
            ' Starts the deduction in the background.
            Me.InvokeAsync("DeductPointsV1", New Object() {tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, addPointsCode, points, spend, walletNumbers}, Me.DeductPointsV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for DeductPointsV1Async.
        ''' </summary>
        Private Sub OnDeductPointsV1OperationCompleted(ByVal arg As Object)
            ' Returns quietly without subscribers.
            If (Not (Me.DeductPointsV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises DeductPointsV1Completed.
                RaiseEvent DeductPointsV1Completed(Me, New DeductPointsV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds ListAllExceptionV1, which takes just tokenPassword and transRef.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/ListAllExceptionV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListAllExceptionV1(ByVal tokenPassword As String, ByVal transRef As String) As System.Xml.XmlNode
            ' Two-element array.
            Dim results() As Object = Me.Invoke("ListAllExceptionV1", New Object() {tokenPassword, transRef})
            ' Returns the listing node from index 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub ListAllExceptionV1Async(ByVal tokenPassword As String, ByVal transRef As String)
            Me.ListAllExceptionV1Async(tokenPassword, transRef, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload with userState.
        ''' </summary>
        Public Overloads Sub ListAllExceptionV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.ListAllExceptionV1OperationCompleted Is Nothing) Then
                Me.ListAllExceptionV1OperationCompleted = AddressOf Me.OnListAllExceptionV1OperationCompleted
            End If
            ' Starts the listing in the background.
            Me.InvokeAsync("ListAllExceptionV1", New Object() {tokenPassword, transRef}, Me.ListAllExceptionV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ListAllExceptionV1Async.
        ''' </summary>
        Private Sub OnListAllExceptionV1OperationCompleted(ByVal arg As Object)
            ' Skips work with no subscriber.
            If (Not (Me.ListAllExceptionV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ListAllExceptionV1Completed.
                RaiseEvent ListAllExceptionV1Completed(Me, New ListAllExceptionV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds LoginV1, the one operation here that takes userName and password instead of
        ''' tokenPassword. It has five strings, with transRef second and callSourceCode last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/LoginV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginV1(ByVal userName As String, ByVal transRef As String, ByVal password As String, ByVal machineName As String, ByVal callSourceCode As String) As System.Xml.XmlNode
            ' password is the third value; it is sent in the request body like any other argument.
            Dim results() As Object = Me.Invoke("LoginV1", New Object() {userName, transRef, password, machineName, callSourceCode})
            ' Returns the login response from index 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub LoginV1Async(ByVal userName As String, ByVal transRef As String, ByVal password As String, ByVal machineName As String, ByVal callSourceCode As String)
            Me.LoginV1Async(userName, transRef, password, machineName, callSourceCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload with userState.
        ''' </summary>
        Public Overloads Sub LoginV1Async(ByVal userName As String, ByVal transRef As String, ByVal password As String, ByVal machineName As String, ByVal callSourceCode As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.LoginV1OperationCompleted Is Nothing) Then
                Me.LoginV1OperationCompleted = AddressOf Me.OnLoginV1OperationCompleted
            End If
            ' Starts the login in the background.
            Me.InvokeAsync("LoginV1", New Object() {userName, transRef, password, machineName, callSourceCode}, Me.LoginV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LoginV1Async.
        ''' </summary>
        Private Sub OnLoginV1OperationCompleted(ByVal arg As Object)
            ' Drops the result if no handler is attached.
            If (Not (Me.LoginV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises LoginV1Completed.
                RaiseEvent LoginV1Completed(Me, New LoginV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds FindMembersTest, which takes four strings and, unlike FindMembersV1, has no
        ''' schemaRef: cardNumber follows transRef directly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/FindMembersTest", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindMembersTest(ByVal tokenPassword As String, ByVal transRef As String, ByVal cardNumber As String, ByVal postCode As String) As System.Xml.XmlNode
            ' Array of tokenPassword, transRef, cardNumber and postCode, in that order.
            Dim results() As Object = Me.Invoke("FindMembersTest", New Object() {tokenPassword, transRef, cardNumber, postCode})
            ' Returns index 0 as an XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub FindMembersTestAsync(ByVal tokenPassword As String, ByVal transRef As String, ByVal cardNumber As String, ByVal postCode As String)
            Me.FindMembersTestAsync(tokenPassword, transRef, cardNumber, postCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload with userState.
        ''' </summary>
        Public Overloads Sub FindMembersTestAsync(ByVal tokenPassword As String, ByVal transRef As String, ByVal cardNumber As String, ByVal postCode As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.FindMembersTestOperationCompleted Is Nothing) Then
                Me.FindMembersTestOperationCompleted = AddressOf Me.OnFindMembersTestOperationCompleted
            End If
            ' Starts the search in the background.
            Me.InvokeAsync("FindMembersTest", New Object() {tokenPassword, transRef, cardNumber, postCode}, Me.FindMembersTestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for FindMembersTestAsync.
        ''' </summary>
        Private Sub OnFindMembersTestOperationCompleted(ByVal arg As Object)
            ' Skips work when nobody listens.
            If (Not (Me.FindMembersTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises FindMembersTestCompleted.
                RaiseEvent FindMembersTestCompleted(Me, New FindMembersTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds BurnRewardsV1, which takes ten strings, with rewards as one string. Here
        ''' transactionNumber comes before transactionDateTime, the reverse of CommitPendingSaleV1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/BurnRewardsV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BurnRewardsV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal rewards As String) As System.Xml.XmlNode
            ' Keeps that order, so a caller mixing up the two operations' argument sequences sends
            ' the number and date-time swapped.
            Dim results() As Object = Me.Invoke("BurnRewardsV1", New Object() {tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, rewards})
            ' Returns index 0 as an XmlNode.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub BurnRewardsV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal rewards As String)
            Me.BurnRewardsV1Async(tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, rewards, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload; userState follows rewards.
        ''' </summary>
        Public Overloads Sub BurnRewardsV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal transactionNumber As String, ByVal transactionDateTime As String, ByVal staffNumber As String, ByVal rewards As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.BurnRewardsV1OperationCompleted Is Nothing) Then
                Me.BurnRewardsV1OperationCompleted = AddressOf Me.OnBurnRewardsV1OperationCompleted
            End If
            ' Starts the burn in the background.
            Me.InvokeAsync("BurnRewardsV1", New Object() {tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, rewards}, Me.BurnRewardsV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for BurnRewardsV1Async.
        ''' </summary>
        Private Sub OnBurnRewardsV1OperationCompleted(ByVal arg As Object)
            ' No subscriber means no event args.
            If (Not (Me.BurnRewardsV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises BurnRewardsV1Completed.
                RaiseEvent BurnRewardsV1Completed(Me, New BurnRewardsV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binds CommitPendingSaleV1, which takes nine strings ending with staffNumber,
        ''' transactionDateTime and transactionNumber.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://services.thesydedex.biz/StandardLoyaltyWS/CommitPendingSaleV1", RequestNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", ResponseNamespace:="http://services.thesydedex.biz/StandardLoyaltyWS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CommitPendingSaleV1(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String) As System.Xml.XmlNode
            ' transactionNumber is the ninth and last value.
            Dim results() As Object = Me.Invoke("CommitPendingSaleV1", New Object() {tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber})
            ' Returns the commit response from index 0.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing for user state.
        ''' </summary>
        Public Overloads Sub CommitPendingSaleV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String)
            Me.CommitPendingSaleV1Async(tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Long overload with userState after transactionNumber.
        ''' </summary>
        Public Overloads Sub CommitPendingSaleV1Async(ByVal tokenPassword As String, ByVal transRef As String, ByVal schemaRef As String, ByVal cardNumber As String, ByVal siteNumber As String, ByVal terminalNumber As String, ByVal staffNumber As String, ByVal transactionDateTime As String, ByVal transactionNumber As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.CommitPendingSaleV1OperationCompleted Is Nothing) Then
                Me.CommitPendingSaleV1OperationCompleted = AddressOf Me.OnCommitPendingSaleV1OperationCompleted
            End If
            ' Starts the commit in the background.
            Me.InvokeAsync("CommitPendingSaleV1", New Object() {tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber}, Me.CommitPendingSaleV1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CommitPendingSaleV1Async.
        ''' </summary>
        Private Sub OnCommitPendingSaleV1OperationCompleted(ByVal arg As Object)
            ' Returns without raising anything if there is no subscriber.
            If (Not (Me.CommitPendingSaleV1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CommitPendingSaleV1Completed.
                RaiseEvent CommitPendingSaleV1Completed(Me, New CommitPendingSaleV1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Makes the base CancelAsync callable on this type. The argument must be the same
        ''' userState object passed to the Async overload that started the call.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL names localhost on a port of 1024 or above. The constructor and
        ''' the Url setter use the answer to choose the credential mode.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, and the shared String.Empty instance, return False before any parsing; Is
            ' compares references here.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri needs an absolute URI. A relative or malformed string throws
            ' UriFormatException, which propagates to the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The host comparison ignores case, so LOCALHOST also matches, but a numeric loopback
            ' address or a machine name does not. Port is the explicit port or the scheme default.
            ' A localhost URL on 8080 returns True; plain http on localhost resolves to port 80
            ' and returns False, and https resolves to 443, also False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both conditions hold, so the endpoint counts as local.
                Return true
            End If
            ' Any other host, or a port below 1024, counts as non-local.
            Return false
        End Function
    End Class
    
End Namespace
