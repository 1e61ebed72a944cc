' Client-side SOAP calls for one web service: each remote operation has a blocking function built
' on Invoke and a pair of Async overloads built on InvokeAsync. The blocking function gets back an
' object array of response elements, and the first entry is cast to the operation's result type.
' The Async path stores a completion callback in a per-operation instance field the first time it
' is needed. The base class later calls that callback with an InvokeCompletedEventArgs, which is
' rewrapped into the operation's own event arguments and raised as its Completed event. Results,
' faults and cancellations from the Async path reach callers only through those events, so
' handlers must be attached before the reply arrives. Option Strict Off lets late-bound and
' narrowing conversions compile.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PosLinkLoyaltyWebService
    
    Partial Public Class PosLinkLoyaltyService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts PosLinkAddWorldPointsDetails without blocking. The eight values go out in the
        ''' order of the array below, and userState comes back untouched in the Completed event; the
        ''' same object is what the base class's CancelAsync takes to cancel this particular call.
        ''' </summary>
        Public Overloads Sub PosLinkAddWorldPointsDetailsAsync(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal iCompresseType As Integer, ByVal userState As Object)
            ' The delegate is created once per proxy instance and then reused, so every call of
            ' this operation completes through the same handler and repeated calls do not build
            ' new callbacks.
            If (Me.PosLinkAddWorldPointsDetailsOperationCompleted Is Nothing) Then
                Me.PosLinkAddWorldPointsDetailsOperationCompleted = AddressOf Me.OnPosLinkAddWorldPointsDetailsOperationCompleted
            End If
            ' arrBuff and lDataLength are sent as two independent values, and nothing here relates
            ' one to the other. XmlSerializer writes the byte array as base64 text inside its
            ' element.
            Me.InvokeAsync("PosLinkAddWorldPointsDetails", New Object() {szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, iCompresseType}, Me.PosLinkAddWorldPointsDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this once the call ends with a reply, an error or a cancellation,
        ''' passing the InvokeCompletedEventArgs it built for the call started above.
        ''' </summary>
        Private Sub OnPosLinkAddWorldPointsDetailsOperationCompleted(ByVal arg As Object)
            ' PosLinkAddWorldPointsDetailsCompletedEvent is the hidden delegate field Visual Basic
            ' creates for the PosLinkAddWorldPointsDetailsCompleted event. When it is Nothing,
            ' nobody is subscribed and the outcome, including any error, is dropped without
            ' notice.
            If (Not (Me.PosLinkAddWorldPointsDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged; only the typed
                ' wrapper decides how the Results array is read by subscribers.
                RaiseEvent PosLinkAddWorldPointsDetailsCompleted(Me, New PosLinkAddWorldPointsDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style: the request body is one element named after the
        ''' operation in the service namespace, with each parameter as a child element named after
        ''' the Visual Basic parameter. Renaming or reordering parameters therefore changes the XML
        ''' sent. The first argument is the SOAPAction header value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/HandleBAALoyalty", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandleBAALoyalty(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal szWorldPointsSiteCode As String, ByVal szTransNo As String, ByVal dtDateTime As Date, ByVal szCardNo As String, ByVal dValue As Double, ByVal bIsRefund As Boolean) As cBAAResult
            ' Invoke blocks until the reply arrives. A SOAP fault surfaces as a SoapException and
            ' a transport failure as a WebException; neither is caught here, so both reach the
            ' caller.
            Dim results() As Object = Me.Invoke("HandleBAALoyalty", New Object() {sCompanyCode, sLocation, lTerminalNo, szWorldPointsSiteCode, szTransNo, dtDateTime, szCardNo, dValue, bIsRefund})
            ' Index 0 of the reply array is the return value. If it holds Nothing, CType to this
            ' class type also gives Nothing rather than throwing, so callers should test the
            ' result before use.
            Return CType(results(0),cBAAResult)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a call started this way cannot be singled out later by
        ''' CancelAsync or told apart from other calls by its state.
        ''' </summary>
        Public Overloads Sub HandleBAALoyaltyAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal szWorldPointsSiteCode As String, ByVal szTransNo As String, ByVal dtDateTime As Date, ByVal szCardNo As String, ByVal dValue As Double, ByVal bIsRefund As Boolean)
            Me.HandleBAALoyaltyAsync(sCompanyCode, sLocation, lTerminalNo, szWorldPointsSiteCode, szTransNo, dtDateTime, szCardNo, dValue, bIsRefund, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same nine values as HandleBAALoyalty plus userState, so the blocking and Async
        ''' paths send identical request bodies.
        ''' </summary>
        Public Overloads Sub HandleBAALoyaltyAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal lTerminalNo As Long, ByVal szWorldPointsSiteCode As String, ByVal szTransNo As String, ByVal dtDateTime As Date, ByVal szCardNo As String, ByVal dValue As Double, ByVal bIsRefund As Boolean, ByVal userState As Object)
            If (Me.HandleBAALoyaltyOperationCompleted Is Nothing) Then
                Me.HandleBAALoyaltyOperationCompleted = AddressOf Me.OnHandleBAALoyaltyOperationCompleted
            End If
            ' InvokeAsync returns as soon as the request is started. Because it captures the
            ' caller's synchronization context, a caller on a Windows Forms or WPF thread gets the
            ' Completed event back on that thread.
            Me.InvokeAsync("HandleBAALoyalty", New Object() {sCompanyCode, sLocation, lTerminalNo, szWorldPointsSiteCode, szTransNo, dtDateTime, szCardNo, dValue, bIsRefund}, Me.HandleBAALoyaltyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion data into HandleBAALoyaltyCompletedEventArgs so
        ''' subscribers see a result shaped for this operation.
        ''' </summary>
        Private Sub OnHandleBAALoyaltyOperationCompleted(ByVal arg As Object)
            If (Not (Me.HandleBAALoyaltyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandleBAALoyaltyCompleted(Me, New HandleBAALoyaltyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Search criteria travel as an array of cEmployeeSearchField objects. iMaxRecords is only
        ''' forwarded, so any limit on returned rows is applied on the service side, not in this
        ''' proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/EmployeeSearch", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeSearch(ByVal szKey As String, ByVal arrFields() As cEmployeeSearchField, ByVal lClerkID As Long, ByVal iMaxRecords As Integer) As cEmployeeSearchResult
            ' The order of values in this array must match the signature, because the serializer
            ' pairs them with the wrapped request's child elements by position.
            Dim results() As Object = Me.Invoke("EmployeeSearch", New Object() {szKey, arrFields, lClerkID, iMaxRecords})
            ' The whole search outcome comes back as one cEmployeeSearchResult object at index 0.
            Return CType(results(0),cEmployeeSearchResult)
        End Function
        
        ''' <summary>
        ''' Shorthand for the overload below with no userState.
        ''' </summary>
        Public Overloads Sub EmployeeSearchAsync(ByVal szKey As String, ByVal arrFields() As cEmployeeSearchField, ByVal lClerkID As Long, ByVal iMaxRecords As Integer)
            Me.EmployeeSearchAsync(szKey, arrFields, lClerkID, iMaxRecords, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-callback pattern as the other Async methods, so
        ''' EmployeeSearchCompleted must be handled for the result to be seen at all.
        ''' </summary>
        Public Overloads Sub EmployeeSearchAsync(ByVal szKey As String, ByVal arrFields() As cEmployeeSearchField, ByVal lClerkID As Long, ByVal iMaxRecords As Integer, ByVal userState As Object)
            If (Me.EmployeeSearchOperationCompleted Is Nothing) Then
                Me.EmployeeSearchOperationCompleted = AddressOf Me.OnEmployeeSearchOperationCompleted
            End If
            Me.InvokeAsync("EmployeeSearch", New Object() {szKey, arrFields, lClerkID, iMaxRecords}, Me.EmployeeSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Fires EmployeeSearchCompleted only when a handler is attached; without one, the search
        ''' result is discarded.
        ''' </summary>
        Private Sub OnEmployeeSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmployeeSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeSearchCompleted(Me, New EmployeeSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eighteen values describe one employee transaction. The timestamp is split into six
        ''' separate Integers rather than a Date, so the serializer applies no time-zone or offset
        ''' conversion: whatever the caller reads from its clock is what is sent. XmlSerializer
        ''' writes the two enum arguments by member name, so renaming an enum member changes the
        ''' wire value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/AddEmployeeTransaction", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddEmployeeTransaction(ByVal szKey As String, ByVal szTransGUID As String, ByVal szEmployeeID As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal lClerkID As Long, ByVal iSchemeNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSec As Integer, ByVal eTransType As eNumTransType, ByVal dTransValue As Double, ByVal eValueType As eNumValueType, ByVal iQty As Integer, ByVal szRuleGUID As String) As cAddEmployeeTransactionResult
            ' All date and time parts are Integer, so swapping iDay and iMonth here would still
            ' compile and would send a different date without any error.
            Dim results() As Object = Me.Invoke("AddEmployeeTransaction", New Object() {szKey, szTransGUID, szEmployeeID, szLocation, iTillNo, lClerkID, iSchemeNo, iDay, iMonth, iYear, iHour, iMin, iSec, eTransType, dTransValue, eValueType, iQty, szRuleGUID})
            Return CType(results(0),cAddEmployeeTransactionResult)
        End Function
        
        ''' <summary>
        ''' Forwards every value to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub AddEmployeeTransactionAsync(ByVal szKey As String, ByVal szTransGUID As String, ByVal szEmployeeID As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal lClerkID As Long, ByVal iSchemeNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSec As Integer, ByVal eTransType As eNumTransType, ByVal dTransValue As Double, ByVal eValueType As eNumValueType, ByVal iQty As Integer, ByVal szRuleGUID As String)
            Me.AddEmployeeTransactionAsync(szKey, szTransGUID, szEmployeeID, szLocation, iTillNo, lClerkID, iSchemeNo, iDay, iMonth, iYear, iHour, iMin, iSec, eTransType, dTransValue, eValueType, iQty, szRuleGUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The eighteen typed arguments are boxed into one Object array for InvokeAsync, in the
        ''' same order as the blocking call uses.
        ''' </summary>
        Public Overloads Sub AddEmployeeTransactionAsync(ByVal szKey As String, ByVal szTransGUID As String, ByVal szEmployeeID As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal lClerkID As Long, ByVal iSchemeNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSec As Integer, ByVal eTransType As eNumTransType, ByVal dTransValue As Double, ByVal eValueType As eNumValueType, ByVal iQty As Integer, ByVal szRuleGUID As String, ByVal userState As Object)
            If (Me.AddEmployeeTransactionOperationCompleted Is Nothing) Then
                Me.AddEmployeeTransactionOperationCompleted = AddressOf Me.OnAddEmployeeTransactionOperationCompleted
            End If
            Me.InvokeAsync("AddEmployeeTransaction", New Object() {szKey, szTransGUID, szEmployeeID, szLocation, iTillNo, lClerkID, iSchemeNo, iDay, iMonth, iYear, iHour, iMin, iSec, eTransType, dTransValue, eValueType, iQty, szRuleGUID}, Me.AddEmployeeTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The only route by which an Async caller learns whether the transaction was accepted.
        ''' With no subscriber, that outcome is never observed.
        ''' </summary>
        Private Sub OnAddEmployeeTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddEmployeeTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddEmployeeTransactionCompleted(Me, New AddEmployeeTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The day is given as three Integers. An impossible combination, such as 31 for iDay with
        ''' 2 for iMonth, is sent as-is; only the service can reject it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/GetEmployeeDetails", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmployeeDetails(ByVal szKey As String, ByVal szEmployeeID As String, ByVal lClerkID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer) As cGetEmployeeDetailsResult
            ' Six values in signature order; lClerkID goes out as xsd:long.
            Dim results() As Object = Me.Invoke("GetEmployeeDetails", New Object() {szKey, szEmployeeID, lClerkID, iDay, iMonth, iYear})
            Return CType(results(0),cGetEmployeeDetailsResult)
        End Function
        
        ''' <summary>
        ''' Same request as the blocking call, started with no userState.
        ''' </summary>
        Public Overloads Sub GetEmployeeDetailsAsync(ByVal szKey As String, ByVal szEmployeeID As String, ByVal lClerkID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer)
            Me.GetEmployeeDetailsAsync(szKey, szEmployeeID, lClerkID, iDay, iMonth, iYear, Nothing)
        End Sub
        
        ''' <summary>
        ''' As in the other Async methods, the callback field is set only on first use and then
        ''' shared by every later GetEmployeeDetails call on this instance.
        ''' </summary>
        Public Overloads Sub GetEmployeeDetailsAsync(ByVal szKey As String, ByVal szEmployeeID As String, ByVal lClerkID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal userState As Object)
            If (Me.GetEmployeeDetailsOperationCompleted Is Nothing) Then
                Me.GetEmployeeDetailsOperationCompleted = AddressOf Me.OnGetEmployeeDetailsOperationCompleted
            End If
            Me.InvokeAsync("GetEmployeeDetails", New Object() {szKey, szEmployeeID, lClerkID, iDay, iMonth, iYear}, Me.GetEmployeeDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetEmployeeDetailsCompleted with the raw results, error and cancellation flag
        ''' from the base class.
        ''' </summary>
        Private Sub OnGetEmployeeDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEmployeeDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEmployeeDetailsCompleted(Me, New GetEmployeeDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' iStartOffset is declared Long, so values above 2,147,483,647 can be passed; it is sent
        ''' as xsd:long together with the file name, company code and location strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/ImportFile", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImportFile(ByVal iStartOffset As Long, ByVal szFile As String, ByVal szCompanyCode As String, ByVal szLocation As String) As Boolean
            ' The four values go out in signature order inside the ImportFile request element.
            Dim results() As Object = Me.Invoke("ImportFile", New Object() {iStartOffset, szFile, szCompanyCode, szLocation})
            ' CType of Nothing to Boolean gives False. An empty reply is therefore
            ' indistinguishable from an explicit False, while a fault or network failure throws
            ' instead of returning.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No-state variant: the Completed event will carry Nothing as UserState.
        ''' </summary>
        Public Overloads Sub ImportFileAsync(ByVal iStartOffset As Long, ByVal szFile As String, ByVal szCompanyCode As String, ByVal szLocation As String)
            Me.ImportFileAsync(iStartOffset, szFile, szCompanyCode, szLocation, Nothing)
        End Sub
        
        ''' <summary>
        ''' Registers OnImportFileOperationCompleted once, then starts the request with the caller's
        ''' userState.
        ''' </summary>
        Public Overloads Sub ImportFileAsync(ByVal iStartOffset As Long, ByVal szFile As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal userState As Object)
            If (Me.ImportFileOperationCompleted Is Nothing) Then
                Me.ImportFileOperationCompleted = AddressOf Me.OnImportFileOperationCompleted
            End If
            Me.InvokeAsync("ImportFile", New Object() {iStartOffset, szFile, szCompanyCode, szLocation}, Me.ImportFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The Boolean outcome of ImportFile reaches Async callers only through
        ''' ImportFileCompleted.
        ''' </summary>
        Private Sub OnImportFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImportFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ImportFileCompleted(Me, New ImportFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request carries only the company code and the bDelete flag, sent as xsd:boolean; the
        ''' proxy does nothing else with either value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/DeDupeCustomers", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeDupeCustomers(ByVal szCompanyCode As String, ByVal bDelete As Boolean) As cDeDupeCustomersResult
            ' Blocks until the service replies.
            Dim results() As Object = Me.Invoke("DeDupeCustomers", New Object() {szCompanyCode, bDelete})
            Return CType(results(0),cDeDupeCustomersResult)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no userState.
        ''' </summary>
        Public Overloads Sub DeDupeCustomersAsync(ByVal szCompanyCode As String, ByVal bDelete As Boolean)
            Me.DeDupeCustomersAsync(szCompanyCode, bDelete, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two values as the blocking call, plus userState for matching and cancelling.
        ''' </summary>
        Public Overloads Sub DeDupeCustomersAsync(ByVal szCompanyCode As String, ByVal bDelete As Boolean, ByVal userState As Object)
            If (Me.DeDupeCustomersOperationCompleted Is Nothing) Then
                Me.DeDupeCustomersOperationCompleted = AddressOf Me.OnDeDupeCustomersOperationCompleted
            End If
            Me.InvokeAsync("DeDupeCustomers", New Object() {szCompanyCode, bDelete}, Me.DeDupeCustomersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes completion data to DeDupeCustomersCompleted subscribers, if there are any.
        ''' </summary>
        Private Sub OnDeDupeCustomersOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeDupeCustomersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeDupeCustomersCompleted(Me, New DeDupeCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' bNoReply is ByRef: the caller's value is sent with the request, and the value the
        ''' service returns replaces it when the call ends, because the wrapped response carries it
        ''' as an extra element after the return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/GivexProc", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GivexProc(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szSendData As String, ByRef bNoReply As Boolean, ByVal szUserID As String, ByVal szPassword As String, ByVal szURL1 As String, ByVal szURL2 As String, ByVal iPort1 As Integer, ByVal iPort2 As Integer, ByVal iTimeOut As Integer) As cGivexProcResult
            ' bNoReply goes out at position five like any other input value; the connection
            ' details that follow are plain request data.
            Dim results() As Object = Me.Invoke("GivexProc", New Object() {szCompanyCode, szLocation, iTerminalNo, szSendData, bNoReply, szUserID, szPassword, szURL1, szURL2, iPort1, iPort2, iTimeOut})
            ' Response layout: results(0) is the return value and results(1) the ByRef bNoReply.
            ' For example, if the service answers True, the caller's variable is True after this
            ' line even though False was passed in. A Nothing entry converts to False.
            bNoReply = CType(results(1),Boolean)
            ' The result object is read only after the ByRef value has been written back.
            Return CType(results(0),cGivexProcResult)
        End Function
        
        ''' <summary>
        ''' bNoReply is ByVal in both Async overloads, so the value the service returns cannot flow
        ''' back into the caller's variable; it stays in the completion results array at index 1.
        ''' </summary>
        Public Overloads Sub GivexProcAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szSendData As String, ByVal bNoReply As Boolean, ByVal szUserID As String, ByVal szPassword As String, ByVal szURL1 As String, ByVal szURL2 As String, ByVal iPort1 As Integer, ByVal iPort2 As Integer, ByVal iTimeOut As Integer)
            Me.GivexProcAsync(szCompanyCode, szLocation, iTerminalNo, szSendData, bNoReply, szUserID, szPassword, szURL1, szURL2, iPort1, iPort2, iTimeOut, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the same twelve-value request as GivexProc, plus userState.
        ''' </summary>
        Public Overloads Sub GivexProcAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szSendData As String, ByVal bNoReply As Boolean, ByVal szUserID As String, ByVal szPassword As String, ByVal szURL1 As String, ByVal szURL2 As String, ByVal iPort1 As Integer, ByVal iPort2 As Integer, ByVal iTimeOut As Integer, ByVal userState As Object)
            If (Me.GivexProcOperationCompleted Is Nothing) Then
                Me.GivexProcOperationCompleted = AddressOf Me.OnGivexProcOperationCompleted
            End If
            ' szURL1, szURL2, iPort1, iPort2 and iTimeOut are only forwarded to the service as
            ' data; they do not change this proxy's own Url or Timeout.
            Me.InvokeAsync("GivexProc", New Object() {szCompanyCode, szLocation, iTerminalNo, szSendData, bNoReply, szUserID, szPassword, szURL1, szURL2, iPort1, iPort2, iTimeOut}, Me.GivexProcOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GivexProcCompleted with the full results array, including the returned bNoReply.
        ''' </summary>
        Private Sub OnGivexProcOperationCompleted(ByVal arg As Object)
            If (Not (Me.GivexProcCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GivexProcCompleted(Me, New GivexProcCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' txtPhoneNo is a String, so leading zeros and a leading plus sign reach the service
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/SendTxtMsg", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendTxtMsg(ByVal szKey As String, ByVal txtPhoneNo As String, ByVal txtMsg As String, ByVal szFrom As String) As cSendTxtMsgResult
            ' Four strings, in signature order.
            Dim results() As Object = Me.Invoke("SendTxtMsg", New Object() {szKey, txtPhoneNo, txtMsg, szFrom})
            Return CType(results(0),cSendTxtMsgResult)
        End Function
        
        ''' <summary>
        ''' Convenience overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SendTxtMsgAsync(ByVal szKey As String, ByVal txtPhoneNo As String, ByVal txtMsg As String, ByVal szFrom As String)
            Me.SendTxtMsgAsync(szKey, txtPhoneNo, txtMsg, szFrom, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup, then a non-blocking send of the same four strings.
        ''' </summary>
        Public Overloads Sub SendTxtMsgAsync(ByVal szKey As String, ByVal txtPhoneNo As String, ByVal txtMsg As String, ByVal szFrom As String, ByVal userState As Object)
            If (Me.SendTxtMsgOperationCompleted Is Nothing) Then
                Me.SendTxtMsgOperationCompleted = AddressOf Me.OnSendTxtMsgOperationCompleted
            End If
            Me.InvokeAsync("SendTxtMsg", New Object() {szKey, txtPhoneNo, txtMsg, szFrom}, Me.SendTxtMsgOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a SendTxtMsgCompleted subscriber, the send result is discarded.
        ''' </summary>
        Private Sub OnSendTxtMsgOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendTxtMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendTxtMsgCompleted(Me, New SendTxtMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments, so the wrapped request element has no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/KeepAlive", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeepAlive() As Boolean
            ' New Object(-1) {} is a zero-length array, because an upper bound of -1 means no
            ' elements, and it gives Invoke no parameters to serialize.
            Dim results() As Object = Me.Invoke("KeepAlive", New Object(-1) {})
            ' A reply with no value converts to False, the same as an explicit False. An
            ' unreachable server throws instead, so a False return still means a reply was
            ' received.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts KeepAlive with no userState.
        ''' </summary>
        Public Overloads Sub KeepAliveAsync()
            Me.KeepAliveAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is assigned on first use and reused for later KeepAlive calls on the
        ''' same instance.
        ''' </summary>
        Public Overloads Sub KeepAliveAsync(ByVal userState As Object)
            If (Me.KeepAliveOperationCompleted Is Nothing) Then
                Me.KeepAliveOperationCompleted = AddressOf Me.OnKeepAliveOperationCompleted
            End If
            ' The same empty parameter array as the blocking call.
            Me.InvokeAsync("KeepAlive", New Object(-1) {}, Me.KeepAliveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises KeepAliveCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnKeepAliveOperationCompleted(ByVal arg As Object)
            If (Not (Me.KeepAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KeepAliveCompleted(Me, New KeepAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The card number travels as a String, so its digits and any leading zeros are sent
        ''' exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/GetGivexPromoCodes", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetGivexPromoCodes(ByVal szKey As String, ByVal szCardNo As String) As cGetGivexPromoCodesResult
            ' Two values in signature order.
            Dim results() As Object = Me.Invoke("GetGivexPromoCodes", New Object() {szKey, szCardNo})
            Return CType(results(0),cGetGivexPromoCodesResult)
        End Function
        
        ''' <summary>
        ''' No-state variant of the overload below.
        ''' </summary>
        Public Overloads Sub GetGivexPromoCodesAsync(ByVal szKey As String, ByVal szCardNo As String)
            Me.GetGivexPromoCodesAsync(szKey, szCardNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same request as GetGivexPromoCodes, completed through
        ''' OnGetGivexPromoCodesOperationCompleted.
        ''' </summary>
        Public Overloads Sub GetGivexPromoCodesAsync(ByVal szKey As String, ByVal szCardNo As String, ByVal userState As Object)
            If (Me.GetGivexPromoCodesOperationCompleted Is Nothing) Then
                Me.GetGivexPromoCodesOperationCompleted = AddressOf Me.OnGetGivexPromoCodesOperationCompleted
            End If
            Me.InvokeAsync("GetGivexPromoCodes", New Object() {szKey, szCardNo}, Me.GetGivexPromoCodesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes completion data on as GetGivexPromoCodesCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetGivexPromoCodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetGivexPromoCodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetGivexPromoCodesCompleted(Me, New GetGivexPromoCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only szKey; the outcome is returned as a cServiceTestResult object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/ServiceTest", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szKey As String) As cServiceTestResult
            ' A one-element parameter array holding the key.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szKey})
            Return CType(results(0),cServiceTestResult)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String)
            Me.ServiceTestAsync(szKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup, then a non-blocking ServiceTest request.
        ''' </summary>
        Public Overloads Sub ServiceTestAsync(ByVal szKey As String, ByVal userState As Object)
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            Me.InvokeAsync("ServiceTest", New Object() {szKey}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ServiceTestCompleted when a subscriber exists.
        ''' </summary>
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dCashVal is a Double and is sent as xsd:double, so a value such as 0.1 travels as its
        ''' nearest binary approximation rather than as an exact decimal amount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/TopUpCash", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TopUpCash(ByVal szKey As String, ByVal lCustomer As Long, ByVal dCashVal As Double) As cServiceCallResult
            ' Key, customer number and amount, in signature order.
            Dim results() As Object = Me.Invoke("TopUpCash", New Object() {szKey, lCustomer, dCashVal})
            Return CType(results(0),cServiceCallResult)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload without userState.
        ''' </summary>
        Public Overloads Sub TopUpCashAsync(ByVal szKey As String, ByVal lCustomer As Long, ByVal dCashVal As Double)
            Me.TopUpCashAsync(szKey, lCustomer, dCashVal, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three values as TopUpCash; the outcome reaches the caller only through
        ''' TopUpCashCompleted.
        ''' </summary>
        Public Overloads Sub TopUpCashAsync(ByVal szKey As String, ByVal lCustomer As Long, ByVal dCashVal As Double, ByVal userState As Object)
            If (Me.TopUpCashOperationCompleted Is Nothing) Then
                Me.TopUpCashOperationCompleted = AddressOf Me.OnTopUpCashOperationCompleted
            End If
            Me.InvokeAsync("TopUpCash", New Object() {szKey, lCustomer, dCashVal}, Me.TopUpCashOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' With no subscriber, the result of the top-up request is not seen by the Async caller.
        ''' </summary>
        Private Sub OnTopUpCashOperationCompleted(ByVal arg As Object)
            If (Not (Me.TopUpCashCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TopUpCashCompleted(Me, New TopUpCashCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most calls here, no szKey is sent: the request holds only the postcode string and
        ''' the bLngLatOnly flag.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://poslinkloyaltyservice.example/GetAddressFromPostCode", RequestNamespace:="http://poslinkloyaltyservice.example/", ResponseNamespace:="http://poslinkloyaltyservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAddressFromPostCode(ByVal szPostCode As String, ByVal bLngLatOnly As Boolean) As cAddressResult
            ' Blocks until the address result or a fault arrives.
            Dim results() As Object = Me.Invoke("GetAddressFromPostCode", New Object() {szPostCode, bLngLatOnly})
            Return CType(results(0),cAddressResult)
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub GetAddressFromPostCodeAsync(ByVal szPostCode As String, ByVal bLngLatOnly As Boolean)
            Me.GetAddressFromPostCodeAsync(szPostCode, bLngLatOnly, Nothing)
        End Sub
        
        ''' <summary>
        ''' Registers the completion callback once per instance, then starts the lookup.
        ''' </summary>
        Public Overloads Sub GetAddressFromPostCodeAsync(ByVal szPostCode As String, ByVal bLngLatOnly As Boolean, ByVal userState As Object)
            If (Me.GetAddressFromPostCodeOperationCompleted Is Nothing) Then
                Me.GetAddressFromPostCodeOperationCompleted = AddressOf Me.OnGetAddressFromPostCodeOperationCompleted
            End If
            Me.InvokeAsync("GetAddressFromPostCode", New Object() {szPostCode, bLngLatOnly}, Me.GetAddressFromPostCodeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetAddressFromPostCodeCompleted with the results, error, cancellation flag and
        ''' userState from the base class.
        ''' </summary>
        Private Sub OnGetAddressFromPostCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAddressFromPostCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAddressFromPostCodeCompleted(Me, New GetAddressFromPostCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
