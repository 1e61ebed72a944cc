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
        ''' With literal, wrapped style, all parameters go inside one element named after the
        ''' method, and each parameter name becomes a child element name. Renaming a parameter here
        ''' changes the request on the wire. The action string and both namespaces must match what
        ''' the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/AddKVStatsDetail", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddKVStatsDetail(ByVal objStatHeaderRec As cKVStatHeaderRec, ByVal arrStatDetailRecs() As cKVStatDetailRec) As eNumReturnStatus
            ' Invoke finds the SOAP metadata by the method name given as a string, so that string
            ' must stay equal to the name of this function. The array must list the arguments in
            ' the same order as the parameters. A fault returned by the server surfaces here as a
            ' SoapException, and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("AddKVStatsDetail", New Object() {objStatHeaderRec, arrStatDetailRecs})
            ' results(0) holds the return value, and CType unboxes it to the enum.
            Return CType(results(0),eNumReturnStatus)
        End Function
        
        ''' <summary>
        ''' Returns as soon as the request has started. The status from the server reaches the
        ''' caller only through the AddKVStatsDetailCompleted event, which
        ''' OnAddKVStatsDetailOperationCompleted raises, so a handler has to be attached before the
        ''' call completes.
        ''' </summary>
        Public Overloads Sub AddKVStatsDetailAsync(ByVal objStatHeaderRec As cKVStatHeaderRec, ByVal arrStatDetailRecs() As cKVStatDetailRec)
            ' Passing Nothing as userState lets overlapping calls run, but none of them can be
            ' singled out for CancelAsync.
            Me.AddKVStatsDetailAsync(objStatHeaderRec, arrStatDetailRecs, Nothing)
        End Sub
        
        ''' <summary>
        ''' The shorter overload delegates to this one. It is tied to the SOAP description of the
        ''' blocking AddKVStatsDetail because it passes the same operation name and the same two
        ''' arguments in the same order. A change to the argument list must therefore be made in all
        ''' three methods.
        ''' </summary>
        Public Overloads Sub AddKVStatsDetailAsync(ByVal objStatHeaderRec As cKVStatHeaderRec, ByVal arrStatDetailRecs() As cKVStatDetailRec, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused by every later
            ' asynchronous call on this instance.
            If (Me.AddKVStatsDetailOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance, so completions from every
                ' asynchronous AddKVStatsDetail call on this proxy go to its own
                ' OnAddKVStatsDetailOperationCompleted.
                Me.AddKVStatsDetailOperationCompleted = AddressOf Me.OnAddKVStatsDetailOperationCompleted
            End If
            ' The completion callback is posted to the synchronization context that is current
            ' when this call starts, so a call made from a UI thread raises its event on that
            ' thread. userState identifies the call to CancelAsync, and a non-Nothing value should
            ' not be shared by two calls that are pending at once.
            Me.InvokeAsync("AddKVStatsDetail", New Object() {objStatHeaderRec, arrStatDetailRecs}, Me.AddKVStatsDetailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the synchronization context captured when the call started. Where there is
        ''' none, as in a service or console host, it runs on a thread-pool thread.
        ''' AddKVStatsDetailCompletedEvent is the hidden delegate field that Visual Basic creates
        ''' for the AddKVStatsDetailCompleted event, and it is Nothing while no handler is attached.
        ''' </summary>
        Private Sub OnAddKVStatsDetailOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result and any error from the call are dropped
            ' without notice. The same holds for every completion handler below.
            If (Not (Me.AddKVStatsDetailCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always hands its callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the call failed, and Cancelled is set when it was cancelled.
                ' Results is only meaningful when neither is set.
                RaiseEvent AddKVStatsDetailCompleted(Me, New AddKVStatsDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument of this attribute is sent as the SOAPAction HTTP header, and
        ''' RequestNamespace sets the namespace of the wrapper element. Every operation in this
        ''' class uses the same pattern and differs only in the operation name, so a new operation
        ''' copied from here must have its name changed in both places.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/AddKVStats", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddKVStats(ByVal objStatRec As cKVStatRec) As eNumReturnStatus
            ' This sends a single record, while AddKVStatsDetail sends a header record together
            ' with an array of detail records.
            Dim results() As Object = Me.Invoke("AddKVStats", New Object() {objStatRec})
            ' A status the server reports through eNumReturnStatus comes back as an ordinary value
            ' rather than an exception. Callers need to test the returned value as well as handle
            ' SoapException and WebException.
            Return CType(results(0),eNumReturnStatus)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. By UserState, the completed event cannot tell this call
        ''' apart from other pending AddKVStats calls.
        ''' </summary>
        Public Overloads Sub AddKVStatsAsync(ByVal objStatRec As cKVStatRec)
            Me.AddKVStatsAsync(objStatRec, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array holds the single record, matching the one parameter of AddKVStats.
        ''' The operation name string ties this call to the SOAP description of that blocking
        ''' method.
        ''' </summary>
        Public Overloads Sub AddKVStatsAsync(ByVal objStatRec As cKVStatRec, ByVal userState As Object)
            If (Me.AddKVStatsOperationCompleted Is Nothing) Then
                ' Created once per proxy instance and then reused, in the same way as the
                ' AddKVStatsDetail callback.
                Me.AddKVStatsOperationCompleted = AddressOf Me.OnAddKVStatsOperationCompleted
            End If
            Me.InvokeAsync("AddKVStats", New Object() {objStatRec}, Me.AddKVStatsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Packs the raw Results array, Error, Cancelled and UserState into
        ''' AddKVStatsCompletedEventArgs. Handlers get the same data that a blocking caller sees as
        ''' a return value or an exception.
        ''' </summary>
        Private Sub OnAddKVStatsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddKVStatsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the call succeeded, the first element of invokeArgs.Results holds the
                ' eNumReturnStatus value. The event args receive the whole array unchanged.
                RaiseEvent AddKVStatsCompleted(Me, New AddKVStatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute with DataType base64Binary writes arrBuff as base64 text, which
        ''' takes four characters for every three bytes. A 3000-byte file becomes 4000 characters in
        ''' the request body. The whole buffer is held in memory and sent in the one request made by
        ''' this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/ReceiveCustomerSalesFile", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceiveCustomerSalesFile(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean) As Boolean
            ' Here the date parts are ordered day, month, year. bDeleteFirst is passed through to
            ' the server unchanged.
            Dim results() As Object = Me.Invoke("ReceiveCustomerSalesFile", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst})
            ' A False reply is an ordinary answer from the server and raises no exception. Only
            ' faults and transport failures throw.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ReceiveCustomerSalesFileAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean)
            ' Forwards every argument unchanged, with Nothing as userState.
            Me.ReceiveCustomerSalesFileAsync(sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, Nothing)
        End Sub
        
        ''' <summary>
        ''' lDataLength travels as its own element next to arrBuff. Nothing in this class compares
        ''' it with arrBuff.Length, so keeping the two consistent is up to the caller.
        ''' </summary>
        Public Overloads Sub ReceiveCustomerSalesFileAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal userState As Object)
            If (Me.ReceiveCustomerSalesFileOperationCompleted Is Nothing) Then
                ' The delegate is cached in the same way as for AddKVStatsDetail, so every
                ' asynchronous ReceiveCustomerSalesFile call on this instance completes through
                ' one handler.
                Me.ReceiveCustomerSalesFileOperationCompleted = AddressOf Me.OnReceiveCustomerSalesFileOperationCompleted
            End If
            ' InvokeAsync reuses the metadata of the blocking method with the same name, so
            ' arrBuff is still sent as base64 even though this overload carries no XmlElement
            ' attribute.
            Me.InvokeAsync("ReceiveCustomerSalesFile", New Object() {sCompanyCode, sLocation, iTerminalNo, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst}, Me.ReceiveCustomerSalesFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each completed call, including failed and cancelled calls, and only
        ''' forwards the outcome when an event handler is attached.
        ''' </summary>
        Private Sub OnReceiveCustomerSalesFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReceiveCustomerSalesFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When Error is Nothing and Cancelled is False, the first element of
                ' invokeArgs.Results holds the Boolean reply.
                RaiseEvent ReceiveCustomerSalesFileCompleted(Me, New ReceiveCustomerSalesFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SavePosLinkWastage takes the same arguments as SaveKVWastage plus szRequestGuid, which
        ''' is sent last, and both return cPosLinkWastageResult. XmlSerializer writes arrRecs as an
        ''' element holding one child per row, so the number of rows sets the size of the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/SavePosLinkWastage", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SavePosLinkWastage(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lWastageNo As Long, ByVal arrRecs() As cPosLinkWastageRow, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal szComments As String, ByVal lClerkID As Long, ByVal szRequestGuid As String) As cPosLinkWastageResult
            ' The day, month and year go out as three separate integers in the order year, month,
            ' day. That order differs from the one used by ReceiveCustomerSalesFile, so check
            ' argument order when calling.
            Dim results() As Object = Me.Invoke("SavePosLinkWastage", New Object() {sCompanyCode, sLocation, iTerminalNo, lWastageNo, arrRecs, iYear, iMonth, iDay, szComments, lClerkID, szRequestGuid})
            ' The result arrives as a cPosLinkWastageResult object rather than a status value, so
            ' its contents must be inspected to learn the outcome.
            Return CType(results(0),cPosLinkWastageResult)
        End Function
        
        Public Overloads Sub SavePosLinkWastageAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lWastageNo As Long, ByVal arrRecs() As cPosLinkWastageRow, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal szComments As String, ByVal lClerkID As Long, ByVal szRequestGuid As String)
            ' Forwards to the full overload with Nothing as userState. The eleven arguments keep
            ' the order of SavePosLinkWastage, with year before month before day.
            Me.SavePosLinkWastageAsync(sCompanyCode, sLocation, iTerminalNo, lWastageNo, arrRecs, iYear, iMonth, iDay, szComments, lClerkID, szRequestGuid, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument list must stay identical to that of SavePosLinkWastage, because InvokeAsync
        ''' finds the parameter names and element types through that method's name.
        ''' </summary>
        Public Overloads Sub SavePosLinkWastageAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lWastageNo As Long, ByVal arrRecs() As cPosLinkWastageRow, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal szComments As String, ByVal lClerkID As Long, ByVal szRequestGuid As String, ByVal userState As Object)
            If (Me.SavePosLinkWastageOperationCompleted Is Nothing) Then
                Me.SavePosLinkWastageOperationCompleted = AddressOf Me.OnSavePosLinkWastageOperationCompleted
            End If
            ' The argument array repeats the parameter order exactly. iYear, iMonth and iDay are
            ' all Integer, so swapping two of them still compiles and still sends valid integers;
            ' such a mistake only shows up in how the server reads the date.
            Me.InvokeAsync("SavePosLinkWastage", New Object() {sCompanyCode, sLocation, iTerminalNo, lWastageNo, arrRecs, iYear, iMonth, iDay, szComments, lClerkID, szRequestGuid}, Me.SavePosLinkWastageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler stays silent when no SavePosLinkWastageCompleted handler is attached.
        ''' </summary>
        Private Sub OnSavePosLinkWastageOperationCompleted(ByVal arg As Object)
            If (Not (Me.SavePosLinkWastageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the call succeeded, the first element of the Results array is the
                ' cPosLinkWastageResult returned by the server.
                RaiseEvent SavePosLinkWastageCompleted(Me, New SavePosLinkWastageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same argument list and order as SavePosLinkWastage, minus szRequestGuid, and
        ''' is bound to its own SOAPAction. Choosing one method over the other changes which server
        ''' operation runs and whether that extra element is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/SaveKVWastage", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveKVWastage(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lWastageNo As Long, ByVal arrRecs() As cPosLinkWastageRow, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal szComments As String, ByVal lClerkID As Long) As cPosLinkWastageResult
            ' The ten values are listed in parameter order, with the date again as year, month,
            ' day.
            Dim results() As Object = Me.Invoke("SaveKVWastage", New Object() {sCompanyCode, sLocation, iTerminalNo, lWastageNo, arrRecs, iYear, iMonth, iDay, szComments, lClerkID})
            ' If the reply carries no result element, results(0) is Nothing, and CType passes
            ' Nothing through for a class type. Callers should therefore test the returned object
            ' for Nothing before reading it.
            Return CType(results(0),cPosLinkWastageResult)
        End Function
        
        Public Overloads Sub SaveKVWastageAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lWastageNo As Long, ByVal arrRecs() As cPosLinkWastageRow, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal szComments As String, ByVal lClerkID As Long)
            ' Shorthand overload that passes Nothing as userState.
            Me.SaveKVWastageAsync(sCompanyCode, sLocation, iTerminalNo, lWastageNo, arrRecs, iYear, iMonth, iDay, szComments, lClerkID, Nothing)
        End Sub
        
        Public Overloads Sub SaveKVWastageAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lWastageNo As Long, ByVal arrRecs() As cPosLinkWastageRow, ByVal iYear As Integer, ByVal iMonth As Integer, ByVal iDay As Integer, ByVal szComments As String, ByVal lClerkID As Long, ByVal userState As Object)
            If (Me.SaveKVWastageOperationCompleted Is Nothing) Then
                Me.SaveKVWastageOperationCompleted = AddressOf Me.OnSaveKVWastageOperationCompleted
            End If
            ' Uses the SOAP description of SaveKVWastage, not that of SavePosLinkWastage, even
            ' though both take the same row type.
            Me.InvokeAsync("SaveKVWastage", New Object() {sCompanyCode, sLocation, iTerminalNo, lWastageNo, arrRecs, iYear, iMonth, iDay, szComments, lClerkID}, Me.SaveKVWastageOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveKVWastageOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveKVWastageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SaveKVWastageCompletedEventArgs receives the raw Results array, whose first
                ' element is the cPosLinkWastageResult when the call succeeded.
                RaiseEvent SaveKVWastageCompleted(Me, New SaveKVWastageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one wastage row per call as sixteen scalar elements, unlike SaveKVWastage, which
        ''' sends an array of rows. MoveDate travels as an XML dateTime value, while the wastage
        ''' methods above send integer date parts. lLineNum and bLastRow are passed through as
        ''' given, so the caller sets them for each row in the sequence.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/SaveWastageRow", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveWastageRow(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal MoveDate As Date, ByVal lLineNum As Long, ByVal sItemType As String, ByVal lItemCat As Long, ByVal lItemNum As Long, ByVal dQty As Double, ByVal dSize As Double, ByVal sUnit As String, ByVal dNet As Double, ByVal dVat As Double, ByVal sComments As String, ByVal sManager As String, ByVal sReasonCode As String, ByVal bLastRow As Boolean) As Boolean
            ' dQty, dSize, dNet and dVat are Double, so an amount such as 0.1 is already a binary
            ' approximation before it is written into the XML.
            Dim results() As Object = Me.Invoke("SaveWastageRow", New Object() {sCompanyCode, sLocation, MoveDate, lLineNum, sItemType, lItemCat, lItemNum, dQty, dSize, sUnit, dNet, dVat, sComments, sManager, sReasonCode, bLastRow})
            ' False is a normal reply and does not throw.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaveWastageRowAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal MoveDate As Date, ByVal lLineNum As Long, ByVal sItemType As String, ByVal lItemCat As Long, ByVal lItemNum As Long, ByVal dQty As Double, ByVal dSize As Double, ByVal sUnit As String, ByVal dNet As Double, ByVal dVat As Double, ByVal sComments As String, ByVal sManager As String, ByVal sReasonCode As String, ByVal bLastRow As Boolean)
            ' Forwards all sixteen row values unchanged, with Nothing as userState.
            Me.SaveWastageRowAsync(sCompanyCode, sLocation, MoveDate, lLineNum, sItemType, lItemCat, lItemNum, dQty, dSize, sUnit, dNet, dVat, sComments, sManager, sReasonCode, bLastRow, Nothing)
        End Sub
        
        Public Overloads Sub SaveWastageRowAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal MoveDate As Date, ByVal lLineNum As Long, ByVal sItemType As String, ByVal lItemCat As Long, ByVal lItemNum As Long, ByVal dQty As Double, ByVal dSize As Double, ByVal sUnit As String, ByVal dNet As Double, ByVal dVat As Double, ByVal sComments As String, ByVal sManager As String, ByVal sReasonCode As String, ByVal bLastRow As Boolean, ByVal userState As Object)
            If (Me.SaveWastageRowOperationCompleted Is Nothing) Then
                Me.SaveWastageRowOperationCompleted = AddressOf Me.OnSaveWastageRowOperationCompleted
            End If
            ' When several rows are posted through overlapping asynchronous calls, the requests
            ' need not reach the server in the order they were started. The row flagged by
            ' bLastRow can therefore arrive before earlier rows.
            Me.InvokeAsync("SaveWastageRow", New Object() {sCompanyCode, sLocation, MoveDate, lLineNum, sItemType, lItemCat, lItemNum, dQty, dSize, sUnit, dNet, dVat, sComments, sManager, sReasonCode, bLastRow}, Me.SaveWastageRowOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveWastageRowOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveWastageRowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The first element of the Results array holds the Boolean reply when neither
                ' Error nor Cancelled is set.
                RaiseEvent SaveWastageRowCompleted(Me, New SaveWastageRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one order detail row per call as twenty-one scalar elements. The supplier, both
        ''' order dates and sHeaderComments go out again with every row, and bLastRow marks the last
        ''' row as the caller decides.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/SaveOrderDetRow", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveOrderDetRow(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal sOrderType As String, ByVal sSupplier As String, ByVal PrevOrderDate As Date, ByVal NewOrderDate As Date, ByVal lLineNum As Long, ByVal lItemCat As Long, ByVal lItemNum As Long, ByVal lSuppProdLineNum As Long, ByVal dQty As Double, ByVal dSize As Double, ByVal sUnit As String, ByVal dPrice As Double, ByVal dVat As Double, ByVal sVatCode As String, ByVal dDiscount As Double, ByVal bUpdateCurrentPrices As Boolean, ByVal sRowComments As String, ByVal sHeaderComments As String, ByVal bLastRow As Boolean) As Boolean
            ' PrevOrderDate and NewOrderDate are adjacent values of the same type, so swapping
            ' them in this array compiles without complaint. The array must keep the exact
            ' parameter order.
            Dim results() As Object = Me.Invoke("SaveOrderDetRow", New Object() {sCompanyCode, sLocation, sOrderType, sSupplier, PrevOrderDate, NewOrderDate, lLineNum, lItemCat, lItemNum, lSuppProdLineNum, dQty, dSize, sUnit, dPrice, dVat, sVatCode, dDiscount, bUpdateCurrentPrices, sRowComments, sHeaderComments, bLastRow})
            ' As with SaveWastageRow, a False reply comes back as a value and does not throw.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SaveOrderDetRowAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal sOrderType As String, ByVal sSupplier As String, ByVal PrevOrderDate As Date, ByVal NewOrderDate As Date, ByVal lLineNum As Long, ByVal lItemCat As Long, ByVal lItemNum As Long, ByVal lSuppProdLineNum As Long, ByVal dQty As Double, ByVal dSize As Double, ByVal sUnit As String, ByVal dPrice As Double, ByVal dVat As Double, ByVal sVatCode As String, ByVal dDiscount As Double, ByVal bUpdateCurrentPrices As Boolean, ByVal sRowComments As String, ByVal sHeaderComments As String, ByVal bLastRow As Boolean)
            ' Passes the twenty-one row values through unchanged, with Nothing as userState.
            Me.SaveOrderDetRowAsync(sCompanyCode, sLocation, sOrderType, sSupplier, PrevOrderDate, NewOrderDate, lLineNum, lItemCat, lItemNum, lSuppProdLineNum, dQty, dSize, sUnit, dPrice, dVat, sVatCode, dDiscount, bUpdateCurrentPrices, sRowComments, sHeaderComments, bLastRow, Nothing)
        End Sub
        
        Public Overloads Sub SaveOrderDetRowAsync(ByVal sCompanyCode As String, ByVal sLocation As String, ByVal sOrderType As String, ByVal sSupplier As String, ByVal PrevOrderDate As Date, ByVal NewOrderDate As Date, ByVal lLineNum As Long, ByVal lItemCat As Long, ByVal lItemNum As Long, ByVal lSuppProdLineNum As Long, ByVal dQty As Double, ByVal dSize As Double, ByVal sUnit As String, ByVal dPrice As Double, ByVal dVat As Double, ByVal sVatCode As String, ByVal dDiscount As Double, ByVal bUpdateCurrentPrices As Boolean, ByVal sRowComments As String, ByVal sHeaderComments As String, ByVal bLastRow As Boolean, ByVal userState As Object)
            If (Me.SaveOrderDetRowOperationCompleted Is Nothing) Then
                Me.SaveOrderDetRowOperationCompleted = AddressOf Me.OnSaveOrderDetRowOperationCompleted
            End If
            ' The same argument order as in SaveOrderDetRow applies here, since the element names
            ' come from that method's parameters.
            Me.InvokeAsync("SaveOrderDetRow", New Object() {sCompanyCode, sLocation, sOrderType, sSupplier, PrevOrderDate, NewOrderDate, lLineNum, lItemCat, lItemNum, lSuppProdLineNum, dQty, dSize, sUnit, dPrice, dVat, sVatCode, dDiscount, bUpdateCurrentPrices, sRowComments, sHeaderComments, bLastRow}, Me.SaveOrderDetRowOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveOrderDetRowOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveOrderDetRowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SaveOrderDetRowCompletedEventArgs receives the Results array, whose first
                ' element is the Boolean reply on success.
                RaiseEvent SaveOrderDetRowCompleted(Me, New SaveOrderDetRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The range is given as two day, month, year triples. This class does not check that they
        ''' form valid dates or that the start comes before the end, so the server receives them
        ''' exactly as given. szKey is the first element, as in AddFont and GetInstalledFonts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/ExportPelviVioSales", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ExportPelviVioSales(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer)
            ' There is no return value, so the blocking call reports failure only by throwing.
            Me.Invoke("ExportPelviVioSales", New Object() {szKey, szCompanyCode, szLocation, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo})
        End Sub
        
        Public Overloads Sub ExportPelviVioSalesAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer)
            ' Passes the key, company, location and both date triples through, with Nothing as
            ' userState.
            Me.ExportPelviVioSalesAsync(szKey, szCompanyCode, szLocation, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo, Nothing)
        End Sub
        
        Public Overloads Sub ExportPelviVioSalesAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iDayFrom As Integer, ByVal iMonthFrom As Integer, ByVal iYearFrom As Integer, ByVal iDayTo As Integer, ByVal iMonthTo As Integer, ByVal iYearTo As Integer, ByVal userState As Object)
            If (Me.ExportPelviVioSalesOperationCompleted Is Nothing) Then
                Me.ExportPelviVioSalesOperationCompleted = AddressOf Me.OnExportPelviVioSalesOperationCompleted
            End If
            ' The nine values keep the parameter order of ExportPelviVioSales, with the "from"
            ' triple before the "to" triple.
            Me.InvokeAsync("ExportPelviVioSales", New Object() {szKey, szCompanyCode, szLocation, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo}, Me.ExportPelviVioSalesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the handlers for operations that return a value, this one builds a plain
        ''' AsyncCompletedEventArgs, because there is no Results array to pass on.
        ''' </summary>
        Private Sub OnExportPelviVioSalesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExportPelviVioSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so the event carries only Error, Cancelled and
                ' UserState. Those are the only signs of whether the export request succeeded.
                RaiseEvent ExportPelviVioSalesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same cGetInstalledFontsResult type as GetInstalledFonts. arrBytes is sent as
        ''' base64, like arrBuff in ReceiveCustomerSalesFile, and bCompressed is passed through as
        ''' given: this class neither compresses nor inspects the bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/AddFont", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddFont(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szFontName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal arrBytes() As Byte, ByVal bCompressed As Boolean) As cGetInstalledFontsResult
            Dim results() As Object = Me.Invoke("AddFont", New Object() {szKey, szCompanyCode, szLocation, iTerminalNo, szFontName, arrBytes, bCompressed})
            ' An empty result element gives Nothing here, in the same way as for SaveKVWastage.
            Return CType(results(0),cGetInstalledFontsResult)
        End Function
        
        Public Overloads Sub AddFontAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szFontName As String, ByVal arrBytes() As Byte, ByVal bCompressed As Boolean)
            ' Forwards the font data and flags unchanged, with Nothing as userState.
            Me.AddFontAsync(szKey, szCompanyCode, szLocation, iTerminalNo, szFontName, arrBytes, bCompressed, Nothing)
        End Sub
        
        Public Overloads Sub AddFontAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szFontName As String, ByVal arrBytes() As Byte, ByVal bCompressed As Boolean, ByVal userState As Object)
            If (Me.AddFontOperationCompleted Is Nothing) Then
                Me.AddFontOperationCompleted = AddressOf Me.OnAddFontOperationCompleted
            End If
            ' As with ReceiveCustomerSalesFileAsync, the byte array keeps its base64 encoding here
            ' through the metadata of AddFont.
            Me.InvokeAsync("AddFont", New Object() {szKey, szCompanyCode, szLocation, iTerminalNo, szFontName, arrBytes, bCompressed}, Me.AddFontOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddFontOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddFontCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the first element of the Results array holds the
                ' cGetInstalledFontsResult returned by the server.
                RaiseEvent AddFontCompleted(Me, New AddFontCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same key, company and terminal elements as AddFont but no font data, and
        ''' returns the same result type, so one result-handling path can serve both operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/GetInstalledFonts", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInstalledFonts(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer) As cGetInstalledFontsResult
            ' The location parameter is named szLocationCode here but szLocation in AddFont. Each
            ' name is the element name sent for that operation, so neither can be aligned with the
            ' other on this side alone.
            Dim results() As Object = Me.Invoke("GetInstalledFonts", New Object() {szKey, szCompanyCode, szLocationCode, iTerminalNo})
            ' If the reply has no result element, this returns Nothing rather than throwing.
            Return CType(results(0),cGetInstalledFontsResult)
        End Function
        
        Public Overloads Sub GetInstalledFontsAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer)
            ' Shorthand overload with Nothing as userState.
            Me.GetInstalledFontsAsync(szKey, szCompanyCode, szLocationCode, iTerminalNo, Nothing)
        End Sub
        
        Public Overloads Sub GetInstalledFontsAsync(ByVal szKey As String, ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal userState As Object)
            If (Me.GetInstalledFontsOperationCompleted Is Nothing) Then
                Me.GetInstalledFontsOperationCompleted = AddressOf Me.OnGetInstalledFontsOperationCompleted
            End If
            ' The third element is sent under the name szLocationCode, taken from the parameter of
            ' the blocking GetInstalledFonts method.
            Me.InvokeAsync("GetInstalledFonts", New Object() {szKey, szCompanyCode, szLocationCode, iTerminalNo}, Me.GetInstalledFontsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetInstalledFontsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetInstalledFontsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetInstalledFontsCompletedEventArgs receives the Results array, whose first
                ' element is the cGetInstalledFontsResult on success.
                RaiseEvent GetInstalledFontsCompleted(Me, New GetInstalledFontsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' szUserName and szPassword travel inside the SOAP body as ordinary elements, separate
        ''' from any Credentials set on the proxy. iDaysBack is passed unchanged, and this class
        ''' places no limit on it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/FixDuplicateSessionSales", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FixDuplicateSessionSales(ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iDaysBack As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' The call blocks until the server replies or the Timeout property runs out, which is
            ' 100 seconds by default. A long repair run this way can end in a WebException before
            ' the reply arrives.
            Me.Invoke("FixDuplicateSessionSales", New Object() {szCompanyCode, szLocationCode, iDaysBack, szUserName, szPassword})
        End Sub
        
        Public Overloads Sub FixDuplicateSessionSalesAsync(ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iDaysBack As Integer, ByVal szUserName As String, ByVal szPassword As String)
            ' Forwards all five arguments with Nothing as userState, so the repair run cannot be
            ' singled out for CancelAsync.
            Me.FixDuplicateSessionSalesAsync(szCompanyCode, szLocationCode, iDaysBack, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub FixDuplicateSessionSalesAsync(ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iDaysBack As Integer, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.FixDuplicateSessionSalesOperationCompleted Is Nothing) Then
                Me.FixDuplicateSessionSalesOperationCompleted = AddressOf Me.OnFixDuplicateSessionSalesOperationCompleted
            End If
            ' Running the repair this way keeps the caller's thread free while the server works.
            ' The Timeout property still applies to the request.
            Me.InvokeAsync("FixDuplicateSessionSales", New Object() {szCompanyCode, szLocationCode, iDaysBack, szUserName, szPassword}, Me.FixDuplicateSessionSalesOperationCompleted, userState)
        End Sub
        
        Private Sub OnFixDuplicateSessionSalesOperationCompleted(ByVal arg As Object)
            If (Not (Me.FixDuplicateSessionSalesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries no result. Check Error and Cancelled before treating the
                ' repair as done.
                RaiseEvent FixDuplicateSessionSalesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the company code and the same user name and password pair as
        ''' FixDuplicateSessionSales, with no location or day range, so the server receives no
        ''' narrower scope than the company.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://server1.example/FixPrimaryKeys", RequestNamespace:="http://server1.example/", ResponseNamespace:="http://server1.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FixPrimaryKeys(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Like the other repair call, this returns nothing and reports failure only by
            ' throwing. It is also bound by the Timeout property.
            Me.Invoke("FixPrimaryKeys", New Object() {szCompanyCode, szUserName, szPassword})
        End Sub
        
        Public Overloads Sub FixPrimaryKeysAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String)
            ' Shorthand overload that passes Nothing as userState.
            Me.FixPrimaryKeysAsync(szCompanyCode, szUserName, szPassword, Nothing)
        End Sub
        
        Public Overloads Sub FixPrimaryKeysAsync(ByVal szCompanyCode As String, ByVal szUserName As String, ByVal szPassword As String, ByVal userState As Object)
            If (Me.FixPrimaryKeysOperationCompleted Is Nothing) Then
                Me.FixPrimaryKeysOperationCompleted = AddressOf Me.OnFixPrimaryKeysOperationCompleted
            End If
            ' The three values keep the parameter order of FixPrimaryKeys.
            Me.InvokeAsync("FixPrimaryKeys", New Object() {szCompanyCode, szUserName, szPassword}, Me.FixPrimaryKeysOperationCompleted, userState)
        End Sub
        
        Private Sub OnFixPrimaryKeysOperationCompleted(ByVal arg As Object)
            If (Not (Me.FixPrimaryKeysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result to report, so handlers learn the outcome only from Error and
                ' Cancelled on the AsyncCompletedEventArgs.
                RaiseEvent FixPrimaryKeysCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
