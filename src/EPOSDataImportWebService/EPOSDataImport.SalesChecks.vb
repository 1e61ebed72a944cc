' Client for a SOAP web service, offering blocking and event-based asynchronous calls for
' uploading file buffers with terminal and date details, authorising and testing a till, and
' running comparison and rebuild operations over a start date plus iDays. Each blocking method
' packs its parameters, in declaration order, into an object array for the inherited Invoke and
' casts element 0 of the reply to its declared result type. Each asynchronous operation has two
' overloads: the short one forwards with Nothing as userState, and the long one creates the
' completion callback on first use and calls InvokeAsync. When the call finishes, the callback
' wraps the outcome in event args and raises the matching Completed event. None of these methods
' validates its arguments; values are sent to the service as given.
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
        
        ''' <summary>
        ''' Starts a non-blocking upload of a byte buffer with its company, location, terminal, date
        ''' and file name. The name string and the twelve-element array passed to InvokeAsync must
        ''' match, position by position, the parameter list of the operation with that name, because
        ''' serialisation follows that method's declaration and not this overload's.
        ''' </summary>
        Public Overloads Sub AddPosLinkJournalToDatabaseAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal szPosLinkVer As String, ByVal szInstanceID As String, ByVal userState As Object)
            ' The delegate is created once per client instance and reused for every later call of
            ' this operation, so repeated uploads do not allocate a new callback each time.
            If (Me.AddPosLinkJournalToDatabaseOperationCompleted Is Nothing) Then
                Me.AddPosLinkJournalToDatabaseOperationCompleted = AddressOf Me.OnAddPosLinkJournalToDatabaseOperationCompleted
            End If
            ' Zero-based slots: sCompanyCode is 0, arrBuff is 7, lDataLength is 8 and szInstanceID
            ' is 11. userState is not part of the array. It travels beside the request and comes
            ' back unchanged in the completion args, so callers running several uploads at once
            ' can tell their results apart.
            Me.InvokeAsync("AddPosLinkJournalToDatabase", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, szPosLinkVer, szInstanceID}, Me.AddPosLinkJournalToDatabaseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the asynchronous call has finished, whether it succeeded, failed or was
        ''' cancelled. It turns the library's generic completion data into the operation's own event
        ''' args.
        ''' </summary>
        Private Sub OnAddPosLinkJournalToDatabaseOperationCompleted(ByVal arg As Object)
            ' AddPosLinkJournalToDatabaseCompletedEvent is the backing field Visual Basic
            ' generates for the AddPosLinkJournalToDatabaseCompleted event. It is Nothing while no
            ' handler is attached, and in that case the outcome, including any error, is dropped
            ' without notice.
            If (Not (Me.AddPosLinkJournalToDatabaseCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this direct cast
                ' matches what the library supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When Error is set or Cancelled is True, the Results array carries no usable
                ' reply. Handlers should check those two values before reading a result from the
                ' event args.
                RaiseEvent AddPosLinkJournalToDatabaseCompleted(Me, New AddPosLinkJournalToDatabaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends six values and returns the reply as cAuthTillResult. A SOAP
        ''' fault or a transport failure surfaces as an exception thrown by Invoke, not as a result
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/AuthTill", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuthTill(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String, ByVal szWebUser As String, ByVal szWebPass As String) As cAuthTillResult
            ' Invoke returns the deserialised response values, with the operation's return value
            ' at index 0. Here szComputerID comes before the web user and password; ServiceTest
            ' puts it after them.
            Dim results() As Object = Me.Invoke("AuthTill", New Object() {szCompanyCode, szLocation, iTerminalNo, szComputerID, szWebUser, szWebPass})
            ' If results(0) is Nothing, CType passes Nothing through, so callers must allow for a
            ' null result object.
            Return CType(results(0),cAuthTillResult)
        End Function
        
        ''' <summary>
        ''' Convenience overload that sends Nothing as userState. Completion events for calls
        ''' started this way cannot be told apart by their state.
        ''' </summary>
        Public Overloads Sub AuthTillAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String, ByVal szWebUser As String, ByVal szWebPass As String)
            Me.AuthTillAsync(szCompanyCode, szLocation, iTerminalNo, szComputerID, szWebUser, szWebPass, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned in the completion args, and the same object can be passed to
        ''' CancelAsync to abandon this particular call.
        ''' </summary>
        Public Overloads Sub AuthTillAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szComputerID As String, ByVal szWebUser As String, ByVal szWebPass As String, ByVal userState As Object)
            If (Me.AuthTillOperationCompleted Is Nothing) Then
                Me.AuthTillOperationCompleted = AddressOf Me.OnAuthTillOperationCompleted
            End If
            ' The operation name ties this call to the AuthTill declaration, so that method's
            ' attribute supplies the SOAP action and namespaces for both the blocking and the
            ' asynchronous path.
            Me.InvokeAsync("AuthTill", New Object() {szCompanyCode, szLocation, iTerminalNo, szComputerID, szWebUser, szWebPass}, Me.AuthTillOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event-based pattern used by InvokeAsync posts this callback through the
        ''' synchronisation context captured when the call started. In a Windows Forms client, for
        ''' example, handlers therefore run on the thread that made the call.
        ''' </summary>
        Private Sub OnAuthTillOperationCompleted(ByVal arg As Object)
            If (Not (Me.AuthTillCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AuthTillCompletedEventArgs receives the raw Results array, not an already-cast
                ' cAuthTillResult.
                RaiseEvent AuthTillCompleted(Me, New AuthTillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same kinds of values as AuthTill but in a different order: the credentials
        ''' come before szComputerID. An argument list built for one of the two cannot be reused for
        ''' the other by position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/ServiceTest", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szWebUser As String, ByVal szWebPass As String, ByVal szComputerID As String) As cServiceTestResult
            ' Worked example: ServiceTest("C1","L1",4,"u","p","PC") sends {C1, L1, 4, u, p, PC}.
            ' If element 0 of the reply is not a cServiceTestResult, CType throws
            ' InvalidCastException.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {szCompanyCode, szLocation, iTerminalNo, szWebUser, szWebPass, szComputerID})
            Return CType(results(0),cServiceTestResult)
        End Function
        
        Public Overloads Sub ServiceTestAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szWebUser As String, ByVal szWebPass As String, ByVal szComputerID As String)
            ' Forwards to the userState overload with Nothing, as the other short overloads in
            ' this class do.
            Me.ServiceTestAsync(szCompanyCode, szLocation, iTerminalNo, szWebUser, szWebPass, szComputerID, Nothing)
        End Sub
        
        Public Overloads Sub ServiceTestAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szWebUser As String, ByVal szWebPass As String, ByVal szComputerID As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so concurrent ServiceTest and AuthTill
            ' calls each raise only their own Completed event.
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            ' The array follows the ServiceTest parameter order (credentials at 3 and 4, computer
            ' ID at 5), not the AuthTill order.
            Me.InvokeAsync("ServiceTest", New Object() {szCompanyCode, szLocation, iTerminalNo, szWebUser, szWebPass, szComputerID}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a file buffer for one terminal and one day, given as three separate integers. The
        ''' XmlElement attribute with DataType base64Binary makes the bytes travel as base64 text in
        ''' the SOAP body, which grows them by about a third: a 3,000-byte buffer becomes 4,000
        ''' characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/ReceivePosLinkJournalv2", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceivePosLinkJournalv2(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean) As eNumReturnStatus
            ' lDataLength is a separate Long, sent exactly as passed. Nothing here derives it from
            ' arrBuff.Length, so the caller must set both.
            Dim results() As Object = Me.Invoke("ReceivePosLinkJournalv2", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst})
            ' The reply is an enumeration value. If results(0) is Nothing, CType to an enum yields
            ' its zero value rather than Nothing.
            Return CType(results(0),eNumReturnStatus)
        End Function
        
        ''' <summary>
        ''' The asynchronous overloads carry no base64 attribute. The wire format is taken from the
        ''' ReceivePosLinkJournalv2 declaration, which is found by the operation name.
        ''' </summary>
        Public Overloads Sub ReceivePosLinkJournalv2Async(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean)
            Me.ReceivePosLinkJournalv2Async(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, Nothing)
        End Sub
        
        Public Overloads Sub ReceivePosLinkJournalv2Async(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal userState As Object)
            If (Me.ReceivePosLinkJournalv2OperationCompleted Is Nothing) Then
                Me.ReceivePosLinkJournalv2OperationCompleted = AddressOf Me.OnReceivePosLinkJournalv2OperationCompleted
            End If
            ' Ten arguments in the same order as the blocking signature: arrBuff at index 7,
            ' lDataLength at 8 and bDeleteFirst at 9.
            Me.InvokeAsync("ReceivePosLinkJournalv2", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst}, Me.ReceivePosLinkJournalv2OperationCompleted, userState)
        End Sub
        
        Private Sub OnReceivePosLinkJournalv2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ReceivePosLinkJournalv2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ReceivePosLinkJournalv2CompletedEventArgs receives the raw results; the status
                ' value sits at index 0, as in the blocking call.
                RaiseEvent ReceivePosLinkJournalv2Completed(Me, New ReceivePosLinkJournalv2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Matches ReceivePosLinkJournalv2 without bDeleteFirst. The array therefore has nine
        ''' slots, 0 to 8, and lDataLength is the last one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/ReceivePosLinkOpenTracks", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceivePosLinkOpenTracks(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long) As eNumReturnStatus
            Dim results() As Object = Me.Invoke("ReceivePosLinkOpenTracks", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength})
            ' A missing reply value becomes the enum's zero value through CType, the same as in
            ' the journal upload.
            Return CType(results(0),eNumReturnStatus)
        End Function
        
        Public Overloads Sub ReceivePosLinkOpenTracksAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long)
            Me.ReceivePosLinkOpenTracksAsync(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, Nothing)
        End Sub
        
        Public Overloads Sub ReceivePosLinkOpenTracksAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal userState As Object)
            If (Me.ReceivePosLinkOpenTracksOperationCompleted Is Nothing) Then
                Me.ReceivePosLinkOpenTracksOperationCompleted = AddressOf Me.OnReceivePosLinkOpenTracksOperationCompleted
            End If
            ' Nine arguments with no delete flag. Adding one here without changing the operation's
            ' declaration would shift every later slot out of step.
            Me.InvokeAsync("ReceivePosLinkOpenTracks", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength}, Me.ReceivePosLinkOpenTracksOperationCompleted, userState)
        End Sub
        
        Private Sub OnReceivePosLinkOpenTracksOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReceivePosLinkOpenTracksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReceivePosLinkOpenTracksCompleted(Me, New ReceivePosLinkOpenTracksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a buffer without any date parts. sFileName is at index 3 and arrBuff at 4, and two
        ''' terminal numbers are sent: iTerminalNo at index 2 and iRealTerminalNo in the final slot,
        ''' 8.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/ReceiveClerkFingerPrint", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceiveClerkFingerPrint(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer) As eNumReturnStatus
            ' szComputerID sits at index 7, after bDeleteFirst, so this order differs from
            ' AuthTill and ServiceTest, where the computer ID is close to the terminal number or
            ' last.
            Dim results() As Object = Me.Invoke("ReceiveClerkFingerPrint", New Object() {sCompanyCode, sLocation, iTerminalNo, sFileName, arrBuff, lDataLength, bDeleteFirst, szComputerID, iRealTerminalNo})
            Return CType(results(0),eNumReturnStatus)
        End Function
        
        Public Overloads Sub ReceiveClerkFingerPrintAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer)
            Me.ReceiveClerkFingerPrintAsync(sCompanyCode, sLocation, iTerminalNo, sFileName, arrBuff, lDataLength, bDeleteFirst, szComputerID, iRealTerminalNo, Nothing)
        End Sub
        
        Public Overloads Sub ReceiveClerkFingerPrintAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal userState As Object)
            If (Me.ReceiveClerkFingerPrintOperationCompleted Is Nothing) Then
                Me.ReceiveClerkFingerPrintOperationCompleted = AddressOf Me.OnReceiveClerkFingerPrintOperationCompleted
            End If
            ' Same nine values in the same order as the blocking call, with userState kept out of
            ' the array.
            Me.InvokeAsync("ReceiveClerkFingerPrint", New Object() {sCompanyCode, sLocation, iTerminalNo, sFileName, arrBuff, lDataLength, bDeleteFirst, szComputerID, iRealTerminalNo}, Me.ReceiveClerkFingerPrintOperationCompleted, userState)
        End Sub
        
        Private Sub OnReceiveClerkFingerPrintOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReceiveClerkFingerPrintCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReceiveClerkFingerPrintCompleted(Me, New ReceiveClerkFingerPrintCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends a start day, month and year plus iDays, with the user name and
        ''' password as the last two values. It returns cReProcessJournalFileResult, the same type
        ''' FixVatArea returns, so code reading that result can serve both.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/FindSalesDifference", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindSalesDifference(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szUserName As String, ByVal szPassword As String) As cReProcessJournalFileResult
            ' The date parts are not combined or checked here. An impossible date such as day 31
            ' of month 2 reaches the service unchanged.
            Dim results() As Object = Me.Invoke("FindSalesDifference", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szUserName, szPassword})
            Return CType(results(0),cReProcessJournalFileResult)
        End Function
        
        Public Overloads Sub FindSalesDifferenceAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.FindSalesDifferenceAsync(szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub FindSalesDifferenceAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.FindSalesDifferenceOperationCompleted Is Nothing) Then
                Me.FindSalesDifferenceOperationCompleted = AddressOf Me.OnFindSalesDifferenceOperationCompleted
            End If
            ' Nine values: the terminal number at index 2, the date parts at 3 to 5, iDays at 6
            ' and the credentials at 7 and 8.
            Me.InvokeAsync("FindSalesDifference", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szUserName, szPassword}, Me.FindSalesDifferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindSalesDifferenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindSalesDifferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' FindSalesDifferenceCompletedEventArgs carries the raw results; the
                ' cReProcessJournalFileResult is expected at index 0.
                RaiseEvent FindSalesDifferenceCompleted(Me, New FindSalesDifferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike FindSalesDifference, this call sends no terminal number. Index 2 is iDay, and
        ''' szJNLCompanyCode sits between iDays and the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/BuildTxnFromJournal", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuildTxnFromJournal(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szJNLCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String) As cBuildTXNFromJNLResult
            ' Nine arguments: iDays is index 5, szJNLCompanyCode index 6, and the user name and
            ' password indexes 7 and 8.
            Dim results() As Object = Me.Invoke("BuildTxnFromJournal", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, iDays, szJNLCompanyCode, szUserName, szPassword})
            Return CType(results(0),cBuildTXNFromJNLResult)
        End Function
        
        Public Overloads Sub BuildTxnFromJournalAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szJNLCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.BuildTxnFromJournalAsync(szCompanyCode, szLocation, iDay, iMonth, iYear, iDays, szJNLCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub BuildTxnFromJournalAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szJNLCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.BuildTxnFromJournalOperationCompleted Is Nothing) Then
                Me.BuildTxnFromJournalOperationCompleted = AddressOf Me.OnBuildTxnFromJournalOperationCompleted
            End If
            ' The order must stay as in the blocking declaration, because the async call is
            ' serialised from that method's metadata.
            Me.InvokeAsync("BuildTxnFromJournal", New Object() {szCompanyCode, szLocation, iDay, iMonth, iYear, iDays, szJNLCompanyCode, szUserName, szPassword}, Me.BuildTxnFromJournalOperationCompleted, userState)
        End Sub
        
        Private Sub OnBuildTxnFromJournalOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuildTxnFromJournalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BuildTxnFromJournalCompleted(Me, New BuildTxnFromJournalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds bBreakDownTill after iDays, giving ten arguments. The credentials are therefore at
        ''' indexes 8 and 9, not 7 and 8 as in FindSalesDifference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/CompareMedia", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompareMedia(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal bBreakDownTill As Boolean, ByVal szUserName As String, ByVal szPassword As String) As cCompareMediaResult
            ' Worked example: iDay 1, iMonth 3, iYear 2024 and iDays 7 fill slots 3 to 6, and
            ' bBreakDownTill fills slot 7, followed by the credentials.
            Dim results() As Object = Me.Invoke("CompareMedia", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, bBreakDownTill, szUserName, szPassword})
            Return CType(results(0),cCompareMediaResult)
        End Function
        
        Public Overloads Sub CompareMediaAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal bBreakDownTill As Boolean, ByVal szUserName As String, ByVal szPassword As String)
            Me.CompareMediaAsync(szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, bBreakDownTill, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub CompareMediaAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal bBreakDownTill As Boolean, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.CompareMediaOperationCompleted Is Nothing) Then
                Me.CompareMediaOperationCompleted = AddressOf Me.OnCompareMediaOperationCompleted
            End If
            ' Ten values matching the blocking order. userState stays outside the array.
            Me.InvokeAsync("CompareMedia", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, bBreakDownTill, szUserName, szPassword}, Me.CompareMediaOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompareMediaOperationCompleted(ByVal arg As Object)
            If (Not (Me.CompareMediaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompareMediaCompleted(Me, New CompareMediaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns cComparePluSeatAreaResult, the same type MakePLUSeatingAreaFromTransaction
        ''' returns. Its argument list is the same shape as FindSalesDifference's: nine values
        ''' ending with the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/ComparePluSeatArea", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ComparePluSeatArea(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szUserName As String, ByVal szPassword As String) As cComparePluSeatAreaResult
            Dim results() As Object = Me.Invoke("ComparePluSeatArea", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szUserName, szPassword})
            Return CType(results(0),cComparePluSeatAreaResult)
        End Function
        
        Public Overloads Sub ComparePluSeatAreaAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.ComparePluSeatAreaAsync(szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub ComparePluSeatAreaAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.ComparePluSeatAreaOperationCompleted Is Nothing) Then
                Me.ComparePluSeatAreaOperationCompleted = AddressOf Me.OnComparePluSeatAreaOperationCompleted
            End If
            ' Nine values. The terminal number is index 2 and the credentials are the last two.
            Me.InvokeAsync("ComparePluSeatArea", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szUserName, szPassword}, Me.ComparePluSeatAreaOperationCompleted, userState)
        End Sub
        
        Private Sub OnComparePluSeatAreaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ComparePluSeatAreaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ComparePluSeatAreaCompleted(Me, New ComparePluSeatAreaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub, because the operation returns no value. It sends a company code, a master
        ''' location and the credentials, and failures still arrive as exceptions from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/CheckTaxSettings", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CheckTaxSettings(ByVal szCompanyCode As String, ByVal szMasterLocation As String, ByVal szUserName As String, ByVal szPassword As String)
            ' The array Invoke returns is discarded, since there is no return value to read.
            Me.Invoke("CheckTaxSettings", New Object() {szCompanyCode, szMasterLocation, szUserName, szPassword})
        End Sub
        
        Public Overloads Sub CheckTaxSettingsAsync(ByVal szCompanyCode As String, ByVal szMasterLocation As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.CheckTaxSettingsAsync(szCompanyCode, szMasterLocation, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub CheckTaxSettingsAsync(ByVal szCompanyCode As String, ByVal szMasterLocation As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.CheckTaxSettingsOperationCompleted Is Nothing) Then
                Me.CheckTaxSettingsOperationCompleted = AddressOf Me.OnCheckTaxSettingsOperationCompleted
            End If
            ' Four arguments. No result comes back, only completion, error or cancellation.
            Me.InvokeAsync("CheckTaxSettings", New Object() {szCompanyCode, szMasterLocation, szUserName, szPassword}, Me.CheckTaxSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckTaxSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckTaxSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Because there is no reply value, the event uses the plain
                ' AsyncCompletedEventArgs. invokeArgs.Results is not passed on, and handlers see
                ' only Error, Cancelled and UserState.
                RaiseEvent CheckTaxSettingsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Places bCompareOnly at index 7 and bOnThread at 8, before the credentials at 9 and 10.
        ''' That makes eleven values, the longest list among the operations that take szUserName and
        ''' szPassword.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/MakePLUSeatingAreaFromTransaction", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MakePLUSeatingAreaFromTransaction(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal bCompareOnly As Boolean, ByVal bOnThread As Boolean, ByVal szUserName As String, ByVal szPassword As String) As cComparePluSeatAreaResult
            Dim results() As Object = Me.Invoke("MakePLUSeatingAreaFromTransaction", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, bCompareOnly, bOnThread, szUserName, szPassword})
            ' The result type is the same one ComparePluSeatArea returns, so one handler can read
            ' either reply.
            Return CType(results(0),cComparePluSeatAreaResult)
        End Function
        
        Public Overloads Sub MakePLUSeatingAreaFromTransactionAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal bCompareOnly As Boolean, ByVal bOnThread As Boolean, ByVal szUserName As String, ByVal szPassword As String)
            Me.MakePLUSeatingAreaFromTransactionAsync(szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, bCompareOnly, bOnThread, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub MakePLUSeatingAreaFromTransactionAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal bCompareOnly As Boolean, ByVal bOnThread As Boolean, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.MakePLUSeatingAreaFromTransactionOperationCompleted Is Nothing) Then
                Me.MakePLUSeatingAreaFromTransactionOperationCompleted = AddressOf Me.OnMakePLUSeatingAreaFromTransactionOperationCompleted
            End If
            ' Eleven values in declaration order. Swapping the two Boolean flags would compile but
            ' send each value in the other's place.
            Me.InvokeAsync("MakePLUSeatingAreaFromTransaction", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, bCompareOnly, bOnThread, szUserName, szPassword}, Me.MakePLUSeatingAreaFromTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnMakePLUSeatingAreaFromTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.MakePLUSeatingAreaFromTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args receive the raw Results array; the
                ' cComparePluSeatAreaResult is at index 0.
                RaiseEvent MakePLUSeatingAreaFromTransactionCompleted(Me, New MakePLUSeatingAreaFromTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the FindSalesDifference arguments plus szJournalCompanyCode after iDays, and
        ''' returns the same cReProcessJournalFileResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.tillsync.example/FixVatArea", RequestNamespace:="http://server1.tillsync.example/", ResponseNamespace:="http://server1.tillsync.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FixVatArea(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szJournalCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String) As cReProcessJournalFileResult
            ' Ten arguments: szJournalCompanyCode is index 7, so the credentials sit at 8 and 9,
            ' the same positions as in CompareMedia, where bBreakDownTill holds index 7.
            Dim results() As Object = Me.Invoke("FixVatArea", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szJournalCompanyCode, szUserName, szPassword})
            ' A reply whose element 0 is Nothing produces Nothing here, and an element of another
            ' type makes CType throw.
            Return CType(results(0),cReProcessJournalFileResult)
        End Function
        
    End Class
    
End Namespace
