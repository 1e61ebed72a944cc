' Client-side proxy methods that call journal, sales, till and stats operations on a remote SOAP
' service over HTTP. Each operation has a blocking method that packs its arguments into an object
' array in declaration order, sends them through Invoke and casts the first result element. Each
' also has a pair of asynchronous overloads, where the shorter one forwards a Nothing user state
' to the longer one. The longer overload builds its completion delegate once, keeps it in a
' per-operation field and hands it to InvokeAsync. When the reply arrives, that delegate wraps the
' base InvokeCompletedEventArgs in a typed completed event, raised only if a handler is attached.
' Option Strict Off permits implicit narrowing, though every result here is converted with an
' explicit CType.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace EPOSDataImportWebService
    
    Partial Public Class EPOSDataImport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This convenience overload passes Nothing as the user state, so the FixVatAreaCompleted
        ''' handler sees a null UserState and cannot tell this call apart from other Nothing-state
        ''' calls of the same operation by that value.
        ''' </summary>
        Public Overloads Sub FixVatAreaAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szJournalCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            Me.FixVatAreaAsync(szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szJournalCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the FixVatArea request without blocking the caller. The outcome arrives only
        ''' through the FixVatAreaCompleted event, so a handler must be attached before calling or
        ''' the result is dropped.
        ''' </summary>
        Public Overloads Sub FixVatAreaAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szJournalCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            ' The delegate is built on first use and reused for every later FixVatArea call on
            ' this instance, so repeated calls share one callback instead of allocating a new one
            ' each time.
            If (Me.FixVatAreaOperationCompleted Is Nothing) Then
                Me.FixVatAreaOperationCompleted = AddressOf Me.OnFixVatAreaOperationCompleted
            End If
            ' The base class uses the name "FixVatArea" to find the matching method on this proxy
            ' and read its SOAP attribute and parameter list. The ten values must therefore follow
            ' that method's parameter order: company code, location, terminal, day, month, year,
            ' day count, journal company code, user name, password.
            Me.InvokeAsync("FixVatArea", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szJournalCompanyCode, szUserName, szPassword}, Me.FixVatAreaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, posted through the asynchronous operation captured at
        ''' call time, so handlers run on the starting thread's synchronization context. arg holds
        ''' the raw result array, any error, the cancelled flag and the caller's user state.
        ''' </summary>
        Private Sub OnFixVatAreaOperationCompleted(ByVal arg As Object)
            ' FixVatAreaCompletedEvent is the hidden backing field Visual Basic creates for the
            ' FixVatAreaCompleted event. It is Nothing while no handler is attached, and in that
            ' case the reply is discarded without being wrapped.
            If (Not (Me.FixVatAreaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole to the typed args, with Error and Cancelled alongside. A
                ' failed or cancelled call therefore still raises the event instead of throwing
                ' inside this callback.
                RaiseEvent FixVatAreaCompleted(Me, New FixVatAreaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the request body is one element named after the operation in
        ''' the request namespace, with one child per parameter, and the attribute's first argument
        ''' becomes the SOAPAction header. Editing any of these strings breaks the match with the
        ''' service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/FindSalesDifference2", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindSalesDifference2(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cReProcessJournalFileResult
            ' Invoke blocks until the response arrives, and a SOAP fault or transport failure is
            ' thrown from here, so the cast below runs only on success. The eight array elements
            ' line up one-to-one with the eight parameters above.
            Dim results() As Object = Me.Invoke("FindSalesDifference2", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, szUserName, szPassword})
            ' results(0) is the deserialized return element. Further elements would appear only
            ' for ByRef parameters, and this method has none.
            Return CType(results(0),cReProcessJournalFileResult)
        End Function
        
        ''' <summary>
        ''' Sends the same request as FindSalesDifference2 without blocking, with Nothing as the
        ''' user state.
        ''' </summary>
        Public Overloads Sub FindSalesDifference2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.FindSalesDifference2Async(szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' A distinct userState lets a caller match each FindSalesDifference2Completed event to the
        ''' call that produced it when several are in flight. It is also the value
        ''' HttpWebClientProtocol.CancelAsync takes to cancel that call.
        ''' </summary>
        Public Overloads Sub FindSalesDifference2Async(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.FindSalesDifference2OperationCompleted Is Nothing) Then
                Me.FindSalesDifference2OperationCompleted = AddressOf Me.OnFindSalesDifference2OperationCompleted
            End If
            ' The asynchronous path passes the operation name, so the base class reads the SOAP
            ' attribute from FindSalesDifference2. This overload needs no attribute of its own.
            Me.InvokeAsync("FindSalesDifference2", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, szUserName, szPassword}, Me.FindSalesDifference2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The whole Results array goes into FindSalesDifference2CompletedEventArgs; no cast to
        ''' cReProcessJournalFileResult happens in this handler.
        ''' </summary>
        Private Sub OnFindSalesDifference2OperationCompleted(ByVal arg As Object)
            If (Not (Me.FindSalesDifference2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindSalesDifference2Completed(Me, New FindSalesDifference2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declared as a Sub, so the proxy reads no value from the response. The call still waits
        ''' for the reply, and a fault still throws.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/RestoreBadTrans", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RestoreBadTrans(ByVal szCompanyCode As String, ByVal iDupLinesGreaterThan As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' The result array from Invoke is ignored because there is no return value to cast.
            Me.Invoke("RestoreBadTrans", New Object() {szCompanyCode, iDupLinesGreaterThan, szUserName, szPassword})
        End Sub
        
        Public Overloads Sub RestoreBadTransAsync(ByVal szCompanyCode As String, ByVal iDupLinesGreaterThan As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.RestoreBadTransAsync(szCompanyCode, iDupLinesGreaterThan, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Four values are sent in the order company code, iDupLinesGreaterThan, user name,
        ''' password, and the completion has no result to pass on.
        ''' </summary>
        Public Overloads Sub RestoreBadTransAsync(ByVal szCompanyCode As String, ByVal iDupLinesGreaterThan As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.RestoreBadTransOperationCompleted Is Nothing) Then
                Me.RestoreBadTransOperationCompleted = AddressOf Me.OnRestoreBadTransOperationCompleted
            End If
            Me.InvokeAsync("RestoreBadTrans", New Object() {szCompanyCode, iDupLinesGreaterThan, szUserName, szPassword}, Me.RestoreBadTransOperationCompleted, userState)
        End Sub
        
        Private Sub OnRestoreBadTransOperationCompleted(ByVal arg As Object)
            If (Not (Me.RestoreBadTransCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value, the plain AsyncCompletedEventArgs carries only Error,
                ' Cancelled and UserState, and invokeArgs.Results is not passed along.
                RaiseEvent RestoreBadTransCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as FindSalesDifference2 plus iDays, with the same
        ''' cReProcessJournalFileResult return type, so both replies are read through one result
        ''' class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/FixDoubleJournal", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FixDoubleJournal(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szUserName As String, ByVal szPassword As String) As cReProcessJournalFileResult
            ' Nine values, with iDays between iYear and szUserName. The array is matched to
            ' parameters by position, so moving iDays would send each later value under the wrong
            ' element name.
            Dim results() As Object = Me.Invoke("FixDoubleJournal", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szUserName, szPassword})
            Return CType(results(0),cReProcessJournalFileResult)
        End Function
        
        Public Overloads Sub FixDoubleJournalAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.FixDoubleJournalAsync(szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' A second FixDoubleJournalAsync call made while one is pending reuses the same callback.
        ''' Each completion is tied to its caller only through userState.
        ''' </summary>
        Public Overloads Sub FixDoubleJournalAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDays As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.FixDoubleJournalOperationCompleted Is Nothing) Then
                Me.FixDoubleJournalOperationCompleted = AddressOf Me.OnFixDoubleJournalOperationCompleted
            End If
            Me.InvokeAsync("FixDoubleJournal", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, iDays, szUserName, szPassword}, Me.FixDoubleJournalOperationCompleted, userState)
        End Sub
        
        Private Sub OnFixDoubleJournalOperationCompleted(ByVal arg As Object)
            If (Not (Me.FixDoubleJournalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FixDoubleJournalCompleted(Me, New FixDoubleJournalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three Boolean switches follow the date, in the order bDeleteFirst, bOnlyAddIfDontExist,
        ''' bReportSummaryOnly. Each is sent as an xs:boolean element, and the proxy does not check
        ''' whether the combination makes sense.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ReProcessJournalFile", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReProcessJournalFile(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bDeleteFirst As Boolean, ByVal bOnlyAddIfDontExist As Boolean, ByVal bReportSummaryOnly As Boolean, ByVal szUserName As String, ByVal szPassword As String) As cReProcessJournalFileResult
            ' Eleven values. In wrapped literal style, parameter names become element names, so
            ' the sCompanyCode and sLocation spellings here differ on the wire from szCompanyCode
            ' elsewhere, and renaming a parameter changes what the service receives.
            Dim results() As Object = Me.Invoke("ReProcessJournalFile", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, bDeleteFirst, bOnlyAddIfDontExist, bReportSummaryOnly, szUserName, szPassword})
            Return CType(results(0),cReProcessJournalFileResult)
        End Function
        
        Public Overloads Sub ReProcessJournalFileAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bDeleteFirst As Boolean, ByVal bOnlyAddIfDontExist As Boolean, ByVal bReportSummaryOnly As Boolean, ByVal szUserName As String, ByVal szPassword As String)
            Me.ReProcessJournalFileAsync(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, bDeleteFirst, bOnlyAddIfDontExist, bReportSummaryOnly, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub ReProcessJournalFileAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bDeleteFirst As Boolean, ByVal bOnlyAddIfDontExist As Boolean, ByVal bReportSummaryOnly As Boolean, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.ReProcessJournalFileOperationCompleted Is Nothing) Then
                Me.ReProcessJournalFileOperationCompleted = AddressOf Me.OnReProcessJournalFileOperationCompleted
            End If
            ' The same eleven values in the same order as the synchronous call. Adding a parameter
            ' means changing this array and the one in ReProcessJournalFile together.
            Me.InvokeAsync("ReProcessJournalFile", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, bDeleteFirst, bOnlyAddIfDontExist, bReportSummaryOnly, szUserName, szPassword}, Me.ReProcessJournalFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnReProcessJournalFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReProcessJournalFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReProcessJournalFileCompleted(Me, New ReProcessJournalFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' arrBuff is marked base64Binary, so the bytes are sent as base64 text inside their
        ''' element, four characters for every three bytes. For example, a 300-byte buffer travels
        ''' as 400 characters. lDataLength and iCompresseType are sent as separate values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ReceivePosLinkJournalv3", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceivePosLinkJournalv3(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer) As eNumReturnStatus
            ' Thirteen values, with arrBuff eighth and lDataLength ninth. The proxy sends
            ' lDataLength as given and never compares it with arrBuff.Length.
            Dim results() As Object = Me.Invoke("ReceivePosLinkJournalv3", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, szComputerID, iRealTerminalNo, iCompresseType})
            ' The return element is converted to the eNumReturnStatus enumeration, so callers get
            ' a status value, unlike the Boolean that ReceivePosLinkJournal returns.
            Return CType(results(0),eNumReturnStatus)
        End Function
        
        Public Overloads Sub ReceivePosLinkJournalv3Async(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer)
            Me.ReceivePosLinkJournalv3Async(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, szComputerID, iRealTerminalNo, iCompresseType, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous overloads carry no base64Binary attribute, but the encoding still
        ''' applies, because the base class takes serialization settings from
        ''' ReceivePosLinkJournalv3 itself.
        ''' </summary>
        Public Overloads Sub ReceivePosLinkJournalv3Async(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal szComputerID As String, ByVal iRealTerminalNo As Integer, ByVal iCompresseType As Integer, ByVal userState As Object)
            If (Me.ReceivePosLinkJournalv3OperationCompleted Is Nothing) Then
                Me.ReceivePosLinkJournalv3OperationCompleted = AddressOf Me.OnReceivePosLinkJournalv3OperationCompleted
            End If
            Me.InvokeAsync("ReceivePosLinkJournalv3", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, szComputerID, iRealTerminalNo, iCompresseType}, Me.ReceivePosLinkJournalv3OperationCompleted, userState)
        End Sub
        
        Private Sub OnReceivePosLinkJournalv3OperationCompleted(ByVal arg As Object)
            If (Not (Me.ReceivePosLinkJournalv3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ReceivePosLinkJournalv3CompletedEventArgs receives the raw Results array, with
                ' element 0 holding the enumeration value the synchronous call would return.
                RaiseEvent ReceivePosLinkJournalv3Completed(Me, New ReceivePosLinkJournalv3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the first ten v3 parameters in the same order, but has no computer ID, real
        ''' terminal number or compression type, and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ReceivePosLinkJournal", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceivePosLinkJournal(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean) As Boolean
            Dim results() As Object = Me.Invoke("ReceivePosLinkJournal", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ReceivePosLinkJournalAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean)
            Me.ReceivePosLinkJournalAsync(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, Nothing)
        End Sub
        
        ''' <summary>
        ''' Identical in shape to ReceivePosLinkFileAsync; only the operation name differs. A
        ''' mistake in this string would send the bytes to the other operation without any compile
        ''' error.
        ''' </summary>
        Public Overloads Sub ReceivePosLinkJournalAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal userState As Object)
            If (Me.ReceivePosLinkJournalOperationCompleted Is Nothing) Then
                Me.ReceivePosLinkJournalOperationCompleted = AddressOf Me.OnReceivePosLinkJournalOperationCompleted
            End If
            Me.InvokeAsync("ReceivePosLinkJournal", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst}, Me.ReceivePosLinkJournalOperationCompleted, userState)
        End Sub
        
        Private Sub OnReceivePosLinkJournalOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReceivePosLinkJournalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReceivePosLinkJournalCompleted(Me, New ReceivePosLinkJournalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter order differs from the journal calls: the date comes before iSessionNo and
        ''' szLocationCode. lTillNo is a Long, serialized as xs:long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ReprocessPosLinkFile", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReprocessPosLinkFile(ByVal sCompanyCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iSessionNo As Integer, ByVal szLocationCode As String, ByVal lTillNo As Long, ByVal szUserName As String, ByVal szPassword As String) As Boolean
            ' Nine values matching the nine parameters, with iSessionNo fifth, ahead of
            ' szLocationCode.
            Dim results() As Object = Me.Invoke("ReprocessPosLinkFile", New Object() {sCompanyCode, iDay, iMonth, iYear, iSessionNo, szLocationCode, lTillNo, szUserName, szPassword})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ReprocessPosLinkFileAsync(ByVal sCompanyCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iSessionNo As Integer, ByVal szLocationCode As String, ByVal lTillNo As Long, ByVal szUserName As String, ByVal szPassword As String)
            Me.ReprocessPosLinkFileAsync(sCompanyCode, iDay, iMonth, iYear, iSessionNo, szLocationCode, lTillNo, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub ReprocessPosLinkFileAsync(ByVal sCompanyCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iSessionNo As Integer, ByVal szLocationCode As String, ByVal lTillNo As Long, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.ReprocessPosLinkFileOperationCompleted Is Nothing) Then
                Me.ReprocessPosLinkFileOperationCompleted = AddressOf Me.OnReprocessPosLinkFileOperationCompleted
            End If
            ' Mirrors the synchronous array exactly, including lTillNo as a Long. Changing its
            ' type on only one side would send a different element type for the same operation.
            Me.InvokeAsync("ReprocessPosLinkFile", New Object() {sCompanyCode, iDay, iMonth, iYear, iSessionNo, szLocationCode, lTillNo, szUserName, szPassword}, Me.ReprocessPosLinkFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnReprocessPosLinkFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReprocessPosLinkFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReprocessPosLinkFileCompleted(Me, New ReprocessPosLinkFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same ten parameters and base64 arrBuff as ReceivePosLinkJournal, but a different
        ''' operation name and SOAPAction, so the service tells the two apart by the wrapper
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/ReceivePosLinkFile", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceivePosLinkFile(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean) As Boolean
            Dim results() As Object = Me.Invoke("ReceivePosLinkFile", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst})
            ' The Boolean comes from the response element. A fault never reaches this line,
            ' because Invoke throws it first.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ReceivePosLinkFileAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean)
            Me.ReceivePosLinkFileAsync(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, Nothing)
        End Sub
        
        Public Overloads Sub ReceivePosLinkFileAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal userState As Object)
            If (Me.ReceivePosLinkFileOperationCompleted Is Nothing) Then
                Me.ReceivePosLinkFileOperationCompleted = AddressOf Me.OnReceivePosLinkFileOperationCompleted
            End If
            Me.InvokeAsync("ReceivePosLinkFile", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst}, Me.ReceivePosLinkFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnReceivePosLinkFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReceivePosLinkFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReceivePosLinkFileCompleted(Me, New ReceivePosLinkFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two terminal numbers, iDeductFromTerminal then iSourceTerminal. Both are Integer,
        ''' so swapped arguments still compile; callers must keep this order themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/DeductSalesFromTill", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeductSalesFromTill(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDeductFromTerminal As Integer, ByVal iSourceTerminal As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String) As cAddSalesFromJournalResult
            ' Nine values, with the two terminal numbers third and fourth, ahead of the date.
            Dim results() As Object = Me.Invoke("DeductSalesFromTill", New Object() {szCompanyCode, szLocation, iDeductFromTerminal, iSourceTerminal, iDay, iMonth, iYear, szUserName, szPassword})
            ' Returns cAddSalesFromJournalResult, the same result type AddSalesFromJournal uses.
            Return CType(results(0),cAddSalesFromJournalResult)
        End Function
        
        Public Overloads Sub DeductSalesFromTillAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDeductFromTerminal As Integer, ByVal iSourceTerminal As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String)
            Me.DeductSalesFromTillAsync(szCompanyCode, szLocation, iDeductFromTerminal, iSourceTerminal, iDay, iMonth, iYear, szUserName, szPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged in DeductSalesFromTillCompleted and is the only link
        ''' between this call and its completion.
        ''' </summary>
        Public Overloads Sub DeductSalesFromTillAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDeductFromTerminal As Integer, ByVal iSourceTerminal As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.DeductSalesFromTillOperationCompleted Is Nothing) Then
                Me.DeductSalesFromTillOperationCompleted = AddressOf Me.OnDeductSalesFromTillOperationCompleted
            End If
            Me.InvokeAsync("DeductSalesFromTill", New Object() {szCompanyCode, szLocation, iDeductFromTerminal, iSourceTerminal, iDay, iMonth, iYear, szUserName, szPassword}, Me.DeductSalesFromTillOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeductSalesFromTillOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeductSalesFromTillCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeductSalesFromTillCompleted(Me, New DeductSalesFromTillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' bClearSalesFirst is the seventh value, after the date and before the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/AddSalesFromJournal", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddSalesFromJournal(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bClearSalesFirst As Boolean, ByVal szUserName As String, ByVal szPassword As String) As cAddSalesFromJournalResult
            Dim results() As Object = Me.Invoke("AddSalesFromJournal", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, bClearSalesFirst, szUserName, szPassword})
            Return CType(results(0),cAddSalesFromJournalResult)
        End Function
        
        Public Overloads Sub AddSalesFromJournalAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bClearSalesFirst As Boolean, ByVal szUserName As String, ByVal szPassword As String)
            Me.AddSalesFromJournalAsync(szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, bClearSalesFirst, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub AddSalesFromJournalAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal bClearSalesFirst As Boolean, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.AddSalesFromJournalOperationCompleted Is Nothing) Then
                Me.AddSalesFromJournalOperationCompleted = AddressOf Me.OnAddSalesFromJournalOperationCompleted
            End If
            ' Same nine values as the synchronous call. The reply reaches
            ' AddSalesFromJournalCompleted only if a handler is attached when it arrives.
            Me.InvokeAsync("AddSalesFromJournal", New Object() {szCompanyCode, szLocation, iTerminalNo, iDay, iMonth, iYear, bClearSalesFirst, szUserName, szPassword}, Me.AddSalesFromJournalOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddSalesFromJournalOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddSalesFromJournalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddSalesFromJournalCompleted(Me, New AddSalesFromJournalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike every other operation here, this one sends no user name or password. It sends
        ''' only four values: company code, location, iKvNo and the base64-encoded arrData.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.jalnodex.co.uk/KVStatsPoll", RequestNamespace:="http://server1.jalnodex.co.uk/", ResponseNamespace:="http://server1.jalnodex.co.uk/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KVStatsPoll(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iKvNo As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrData() As Byte) As cKVStatsPollResult
            Dim results() As Object = Me.Invoke("KVStatsPoll", New Object() {szCompanyCode, szLocation, iKvNo, arrData})
            ' cKVStatsPollResult is a result type of its own, not shared with the journal or sales
            ' operations.
            Return CType(results(0),cKVStatsPollResult)
        End Function
        
        Public Overloads Sub KVStatsPollAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iKvNo As Integer, ByVal arrData() As Byte)
            Me.KVStatsPollAsync(szCompanyCode, szLocation, iKvNo, arrData, Nothing)
        End Sub
        
        Public Overloads Sub KVStatsPollAsync(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iKvNo As Integer, ByVal arrData() As Byte, ByVal userState As Object)
            If (Me.KVStatsPollOperationCompleted Is Nothing) Then
                Me.KVStatsPollOperationCompleted = AddressOf Me.OnKVStatsPollOperationCompleted
            End If
            ' The four values follow the synchronous declaration's order, because the base class
            ' maps them by position to KVStatsPoll's parameters.
            Me.InvokeAsync("KVStatsPoll", New Object() {szCompanyCode, szLocation, iKvNo, arrData}, Me.KVStatsPollOperationCompleted, userState)
        End Sub
        
        Private Sub OnKVStatsPollOperationCompleted(ByVal arg As Object)
            If (Not (Me.KVStatsPollCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the other completion handlers, this raises KVStatsPollCompleted on the
                ' context captured when KVStatsPollAsync was called, with errors carried in the
                ' args rather than thrown.
                RaiseEvent KVStatsPollCompleted(Me, New KVStatsPollCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
