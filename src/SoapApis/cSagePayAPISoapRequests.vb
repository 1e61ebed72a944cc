' Wraps a SOAP payment client so that callers get plain response objects and can see the raw XML
' of each exchange. The nested cSagePayAPIService derives from the SagePayAPI.Payment proxy and
' hooks the SOAP pipeline at three points. On the way out it applies connection and authorization
' settings to the HTTP request and wraps the message writer so queued header text is added and the
' request XML is kept. On the way in it buffers the reply, keeps an indented copy and hands the
' proxy a version with its header removed. The outer class owns one service instance, forwards
' each operation to it, and turns each proxy reply into the matching nested response class.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.Threading
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace SoapApis


    ''' <summary>
    ''' Owns a single cSagePayAPIService from construction until Dispose. Each call runs on that one
    ''' instance, so GetRequestXml and GetResponseXml always reflect the most recent call. Settings
    ''' made through the properties stay in place for every later call.
    ''' </summary>
    Public Class cSagePayAPISoapRequests


#Region " Web Service "

        ''' <summary>
        ''' Proxy subclass whose overrides run for each SOAP call: GetWebRequest first, then
        ''' GetWriterForMessage while the request is serialized, then GetReaderForMessage when the
        ''' reply is read. The fields below carry settings into those hooks and keep the XML
        ''' captured from the last exchange.
        ''' </summary>
        Public Class cSagePayAPIService
            Inherits SagePayAPI.Payment

#Region " Member Variables "

            ''' <summary>
            ''' Copied onto each HttpWebRequest; the constructor sets it to True.
            ''' </summary>
            Private m_bKeepAlive As Boolean
            ''' <summary>
            ''' Applied to the host's ServicePoint only when greater than zero, so zero or a
            ''' negative value leaves the existing limit alone.
            ''' </summary>
            Private m_iConnectionLimit As Int32 = 6
            ''' <summary>
            ''' Copied onto each HttpWebRequest; False unless set.
            ''' </summary>
            Private m_bSendChunked As Boolean
            ''' <summary>
            ''' Sent after "Basic " in an Authorization header; when Nothing or empty, no header is
            ''' added.
            ''' </summary>
            Private m_szAuthHeader As String = String.Empty

            ''' <summary>
            ''' ServicePoint of the latest HTTP request; it stays Nothing until a request has been
            ''' built, and KillConnections does nothing until then.
            ''' </summary>
            Private m_objSerivePoint As System.Net.ServicePoint
            ''' <summary>
            ''' Writer of the latest request, replaced on every call; GetRequestXml reads its
            ''' captured text.
            ''' </summary>
            Private m_objXmlWriter As XmlWriterSpy
            ''' <summary>
            ''' Indented text of the latest full reply, header included; it is cleared when a reply
            ''' fails to parse.
            ''' </summary>
            Private m_sResponse As String = String.Empty
            ''' <summary>
            ''' Header strings queued for later requests; they stay queued across calls until
            ''' ClearHeaders is called.
            ''' </summary>
            Private m_arrHeaders As ArrayList = New ArrayList

#End Region

            ''' <summary>
            ''' Empties the queue, so later requests go out without the strings given to AddHeader.
            ''' </summary>
            Public Sub ClearHeaders()
                m_arrHeaders.Clear()
            End Sub

            ''' <summary>
            ''' Queues the string; it is not sent at once. It reaches the writer of every later
            ''' request until ClearHeaders is called, and the same string added twice is passed on
            ''' twice.
            ''' </summary>
            Public Sub AddHeader(ByVal szHeader As String)
                m_arrHeaders.Add(szHeader)
            End Sub

#Region " Overrides "

            ''' <summary>
            ''' Runs for each outgoing message. A new spy writer wraps the base writer every time,
            ''' so GetRequestXml shows only the latest request.
            ''' </summary>
            Protected Overrides Function GetWriterForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter

                m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))
                ' Every queued header is passed to the new writer before it is returned, so the
                ' headers must be queued before the call that is meant to carry them.
                For Each szHeader As String In m_arrHeaders
                    m_objXmlWriter.AddHeader(szHeader)
                Next

                Return m_objXmlWriter

            End Function

            ''' <summary>
            ''' The whole reply is read into a document before the proxy sees it. If parsing fails
            ''' the error is passed on to the caller, and GetResponseXml then returns an empty
            ''' string.
            ''' </summary>
            Protected Overrides Function GetReaderForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlReader

                ' The base reader is drained into a document, so the reply is fully parsed here
                ' before the proxy deserializes anything.
                Dim objXmlReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
                Dim xmlDoc As XmlDocument = New XmlDocument

                Try

                    ' A reply that is not well-formed XML makes Load throw; the catch below clears
                    ' the stored reply and rethrows, so the proxy call fails.
                    xmlDoc.Load(objXmlReader)

                Catch theException As Exception

                    m_sResponse = String.Empty
                    Throw

                End Try

                ' The document is written out again with indentation only to produce the readable
                ' copy kept for GetResponseXml.
                Dim strWriter As StringWriter = New StringWriter
                Dim xmlWriter As XmlTextWriter = New XmlTextWriter(strWriter)
                xmlWriter.Formatting = Formatting.Indented
                xmlDoc.WriteTo(xmlWriter)

                ' The stored copy is taken from the full document, so GetResponseXml still shows
                ' the SOAP header that is removed below from what the proxy reads.
                m_sResponse = strWriter.ToString()

                strWriter.Close()
                strWriter.Dispose()

                xmlWriter.Close()

                ' The proxy is fed from InnerXml, a compact form of the same document, not from
                ' the indented copy.
                Dim sResponse As String = xmlDoc.InnerXml.ToString()
                If (sResponse Is Nothing) = False Then
                    If (sResponse.Length > 0) Then
                        ' Only the literal prefix "s" and a start tag with no attributes are
                        ' matched; any other form of header is left in place. Only the first
                        ' occurrence of each tag is used.
                        Dim sHeaderEndTag As String = "</s:Header>"
                        Dim nStartHeader As Int32 = sResponse.IndexOf("<s:Header>")
                        Dim nEndHeader As Int32 = sResponse.IndexOf(sHeaderEndTag)
                        ' The difference is computed before both tags are known to exist; when one
                        ' is missing the value is never used.
                        Dim nHeaderlenght As Int32 = nEndHeader - nStartHeader
                        ' Example: with "<s:Header>" at index 40 and "</s:Header>" at index 60,
                        ' the length is 20 plus the 11 characters of the end tag, which is 31.
                        ' Remove then deletes indexes 40 to 70, the whole header element including
                        ' both tags.
                        If nStartHeader > -1 AndAlso nEndHeader > -1 Then
                            nHeaderlenght = nHeaderlenght + sHeaderEndTag.Length()
                            sResponse = sResponse.Remove(nStartHeader, nHeaderlenght)
                        End If
                    End If
                End If

                ' A fresh reader over the trimmed text replaces the drained base reader, so the
                ' proxy deserializes a reply with no header.
                Return XmlReader.Create(New StringReader(sResponse))

            End Function

            ''' <summary>
            ''' Empty before the first reply and after a reply that failed to parse; otherwise the
            ''' indented reply from the latest call.
            ''' </summary>
            Public ReadOnly Property GetResponseXml() As String
                Get
                    If m_sResponse Is Nothing Then Return String.Empty
                    Return m_sResponse
                End Get
            End Property

            ''' <summary>
            ''' Empty until the first request has been serialized, since the writer is only created
            ''' in GetWriterForMessage.
            ''' </summary>
            Public ReadOnly Property GetRequestXml() As String
                Get
                    If m_objXmlWriter Is Nothing Then Return String.Empty
                    ' The escaped angle brackets are turned back into markup so the queued header
                    ' text reads as XML. Any body text that really contained "&lt;" or "&gt;" is
                    ' changed too, so this string is for inspection and may not parse.
                    Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End Get
            End Property

            ''' <summary>
            ''' Runs before each request is sent, so changes to KeepAliveService, SendChunked,
            ''' AuthHeader or ConnectionLimit take effect on the next call. Only HttpWebRequest
            ''' instances are adjusted; any other request type is returned unchanged.
            ''' </summary>
            Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest

                Dim objReq As WebRequest = MyBase.GetWebRequest(uri)

                If (objReq Is Nothing) = False Then
                    If TypeOf (objReq) Is HttpWebRequest Then
                        CType(objReq, HttpWebRequest).KeepAlive = m_bKeepAlive
                        CType(objReq, HttpWebRequest).SendChunked = m_bSendChunked
                        ' The header value is "Basic " followed by AuthHeader exactly as set; the
                        ' string is not encoded here.
                        If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                            Try
                                ' Any exception raised while adding the header is caught, and the
                                ' request goes on without that header.
                                CType(objReq, HttpWebRequest).Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                            Catch theException As Exception
                            End Try
                        End If
                        ' Kept so that KillConnections can reach the connections of this request's
                        ' host later.
                        m_objSerivePoint = CType(objReq, HttpWebRequest).ServicePoint
                        ' In .NET a ServicePoint is shared by all requests to the same host, so a
                        ' limit set here also applies to other clients in the process that call
                        ' that host.
                        If ConnectionLimit > 0 Then
                            If (m_objSerivePoint Is Nothing) = False Then
                                ' The limit is only written when it differs, so repeated calls
                                ' with the same setting leave the ServicePoint as it is.
                                If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then
                                    m_objSerivePoint.ConnectionLimit = ConnectionLimit
                                End If
                                ' When the open connections have reached the limit, the thread
                                ' yields the rest of its time slice once and then carries on.
                                If m_objSerivePoint.CurrentConnections = ConnectionLimit Then
                                    Thread.Sleep(0)
                                End If
                            End If
                        End If
                    End If
                End If

                Return objReq

            End Function

            ''' <summary>
            ''' Passes straight through to the base class; it is kept as a point where responses
            ''' could be intercepted.
            ''' </summary>
            Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse

                Return MyBase.GetWebResponse(request)

            End Function

#End Region

#Region " Methods "

            ''' <summary>
            ''' Has an effect only after a request has set the ServicePoint and while it holds open
            ''' connections.
            ''' </summary>
            Public Sub KillConnections()
                If (m_objSerivePoint Is Nothing) = False Then
                    If m_objSerivePoint.CurrentConnections > 0 Then
                        ' MaxIdleTime is in milliseconds, so connections on this ServicePoint are
                        ' closed after 100 ms idle. Busy connections are not cut off, and because
                        ' the ServicePoint is shared, other clients of the same host are affected
                        ' too.
                        m_objSerivePoint.MaxIdleTime = 100
                    End If
                End If
            End Sub

            ''' <summary>
            ''' Only calls the base Dispose; the queued headers and captured XML stay in memory with
            ''' the object.
            ''' </summary>
            Protected Overrides Sub Dispose(ByVal disposing As Boolean)

                MyBase.Dispose(disposing)

            End Sub

#End Region

#Region " Properties "

            ''' <summary>
            ''' Read by GetWebRequest on each call; defaults to True through the constructor.
            ''' </summary>
            Public Property KeepAliveService() As Boolean
                Get
                    Return m_bKeepAlive
                End Get
                Set(Value As Boolean)
                    m_bKeepAlive = Value
                End Set
            End Property

            ''' <summary>
            ''' Defaults to 6; zero or a negative value turns off the ServicePoint adjustment in
            ''' GetWebRequest.
            ''' </summary>
            Public Property ConnectionLimit() As Int32
                Get
                    Return m_iConnectionLimit
                End Get
                Set(value As Int32)
                    m_iConnectionLimit = value
                End Set
            End Property

            ''' <summary>
            ''' Read by GetWebRequest on each call; defaults to False.
            ''' </summary>
            Public Property SendChunked() As Boolean
                Get
                    Return m_bSendChunked
                End Get
                Set(Value As Boolean)
                    m_bSendChunked = Value
                End Set
            End Property

            ''' <summary>
            ''' The credential text placed after "Basic "; empty by default, which sends no
            ''' Authorization header.
            ''' </summary>
            Public Property AuthHeader() As String
                Get
                    Return m_szAuthHeader
                End Get
                Set(value As String)
                    m_szAuthHeader = value
                End Set
            End Property

#End Region

#Region " Constructors "

            ''' <summary>
            ''' The base constructor runs first, then keep-alive is turned on; the other settings
            ''' keep their field defaults.
            ''' </summary>
            Public Sub New()

                MyBase.New()
                m_bKeepAlive = True

            End Sub

#End Region

        End Class

#End Region

#Region " Member Variables "

        ''' <summary>
        ''' Set to Nothing by Dispose; the property accessors check for this, but the payment
        ''' methods call it directly.
        ''' </summary>
        Private m_objService As cSagePayAPIService = Nothing

#End Region

#Region " Constructors "

        ''' <summary>
        ''' A new service is built per wrapper, so each wrapper has its own queued headers and
        ''' captured XML, while ServicePoint limits are still shared by host.
        ''' </summary>
        Public Sub New()

            m_objService = New cSagePayAPIService()

        End Sub

#End Region

#Region " Methods "

        ''' <summary>
        ''' Cancels a call in progress on the service. Exceptions from Abort are caught, so it can
        ''' be called when no call is active or after the service has failed.
        ''' </summary>
        Public Sub Abort()
            If (m_objService Is Nothing) = False Then
                Try
                    m_objService.Abort()
                Catch theException As Exception
                End Try
            End If
        End Sub

        ''' <summary>
        ''' Forwards to the service; it does nothing once Dispose has set the service to Nothing.
        ''' </summary>
        Public Sub KillConnections()
            If (m_objService Is Nothing) = False Then m_objService.KillConnections()
        End Sub

        ''' <summary>
        ''' Each payment method follows the same pattern: the arguments are passed to the proxy in
        ''' its own order, and a non-Nothing reply is passed to cSoapApiBase.CopyClass and cast to
        ''' the nested response type of the same name. A Nothing reply gives Nothing, and SOAP,
        ''' network or parse exceptions reach the caller unchanged. Must not be called after
        ''' Dispose.
        ''' </summary>
        Public Function SplitPayment(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String, ByVal paymentReference As String) As cSagePayAPISoapRequests.PaymentResponse
            Dim objReply As SagePayAPI.PaymentResponse = Nothing
            Dim objReturnReply As cSagePayAPISoapRequests.PaymentResponse = Nothing
            ' Note that paymentReference is the last argument here, but AddPayment takes
            ' posReference in the middle instead; keep each argument list matched to its proxy
            ' method when editing.
            objReply = m_objService.SplitPayment(prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, operatorId, departmentId, deviceId, receiptData, paymentReference)
            If (objReply Is Nothing) = False Then
                ' The cast is needed because CopyClass is called through a generic method whose
                ' result is cast back to the nested type.
                objReturnReply = CType(cSoapApiBase.CopyClass(Of cSagePayAPISoapRequests.PaymentResponse)(objReply), cSagePayAPISoapRequests.PaymentResponse)
            End If
            Return objReturnReply
        End Function

        ''' <summary>
        ''' Differs from SplitPayment and UpdatePayment by taking posReference after
        ''' transactionValue and no paymentReference; the reply is mapped the same way.
        ''' </summary>
        Public Function AddPayment(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal posReference As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String) As cSagePayAPISoapRequests.PaymentResponse
            Dim objReply As SagePayAPI.PaymentResponse = Nothing
            Dim objReturnReply As cSagePayAPISoapRequests.PaymentResponse = Nothing
            objReply = m_objService.AddPayment(prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, posReference, operatorId, departmentId, deviceId, receiptData)
            If (objReply Is Nothing) = False Then
                objReturnReply = CType(cSoapApiBase.CopyClass(Of cSagePayAPISoapRequests.PaymentResponse)(objReply), cSagePayAPISoapRequests.PaymentResponse)
            End If
            Return objReturnReply
        End Function

        ''' <summary>
        ''' Same argument order as SplitPayment; only the proxy operation called differs.
        ''' </summary>
        Public Function UpdatePayment(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal tenderType As String, ByVal transactionType As String, ByVal currencyCode As String, ByVal transactionValue As String, ByVal operatorId As String, ByVal departmentId As String, ByVal deviceId As String, ByVal receiptData As String, ByVal paymentReference As String) As cSagePayAPISoapRequests.PaymentResponse
            Dim objReply As SagePayAPI.PaymentResponse = Nothing
            Dim objReturnReply As cSagePayAPISoapRequests.PaymentResponse = Nothing
            objReply = m_objService.UpdatePayment(prMerchantId, prClientId, prPassword, transactionDate, transactionTime, tenderType, transactionType, currencyCode, transactionValue, operatorId, departmentId, deviceId, receiptData, paymentReference)
            If (objReply Is Nothing) = False Then
                objReturnReply = CType(cSoapApiBase.CopyClass(Of cSagePayAPISoapRequests.PaymentResponse)(objReply), cSagePayAPISoapRequests.PaymentResponse)
            End If
            Return objReturnReply
        End Function

        ''' <summary>
        ''' Passes the time window and both bitmap strings through as given; nothing is parsed or
        ''' checked here, and RecordCount and CloudPaymentData come back as strings.
        ''' </summary>
        Public Function BulkCloudPaymentsStatus(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal ownerClientId As String, ByVal startTime As String, ByVal endTime As String, ByVal paymentStatusBitmap As String, ByVal reportFieldsBitmap As String) As cSagePayAPISoapRequests.BulkCloudPaymentsResponse
            Dim objReply As SagePayAPI.BulkCloudPaymentsResponse = Nothing
            Dim objReturnReply As cSagePayAPISoapRequests.BulkCloudPaymentsResponse = Nothing
            objReply = m_objService.BulkCloudPaymentsStatus(prMerchantId, prClientId, prPassword, ownerClientId, startTime, endTime, paymentStatusBitmap, reportFieldsBitmap)
            If (objReply Is Nothing) = False Then
                objReturnReply = CType(cSoapApiBase.CopyClass(Of cSagePayAPISoapRequests.BulkCloudPaymentsResponse)(objReply), cSagePayAPISoapRequests.BulkCloudPaymentsResponse)
            End If
            Return objReturnReply
        End Function

        ''' <summary>
        ''' Looks up one payment by paymentReference and returns the detailed
        ''' CheckPaymentStatusResponse shape.
        ''' </summary>
        Public Function PaymentStatus(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal paymentReference As String) As cSagePayAPISoapRequests.CheckPaymentStatusResponse
            Dim objReply As SagePayAPI.CheckPaymentStatusResponse = Nothing
            Dim objReturnReply As cSagePayAPISoapRequests.CheckPaymentStatusResponse = Nothing
            objReply = m_objService.PaymentStatus(prMerchantId, prClientId, prPassword, paymentReference)
            If (objReply Is Nothing) = False Then
                objReturnReply = CType(cSoapApiBase.CopyClass(Of cSagePayAPISoapRequests.CheckPaymentStatusResponse)(objReply), cSagePayAPISoapRequests.CheckPaymentStatusResponse)
            End If
            Return objReturnReply
        End Function

        ''' <summary>
        ''' Sends only the date, time and reference besides the credentials, and returns the same
        ''' PaymentResponse shape as AddPayment.
        ''' </summary>
        Public Function DeletePayment(ByVal prMerchantId As String, ByVal prClientId As String, ByVal prPassword As String, ByVal transactionDate As String, ByVal transactionTime As String, ByVal paymentReference As String) As cSagePayAPISoapRequests.PaymentResponse
            Dim objReply As SagePayAPI.PaymentResponse = Nothing
            Dim objReturnReply As cSagePayAPISoapRequests.PaymentResponse = Nothing
            objReply = m_objService.DeletePayment(prMerchantId, prClientId, prPassword, transactionDate, transactionTime, paymentReference)
            If (objReply Is Nothing) = False Then
                objReturnReply = CType(cSoapApiBase.CopyClass(Of cSagePayAPISoapRequests.PaymentResponse)(objReply), cSagePayAPISoapRequests.PaymentResponse)
            End If
            Return objReturnReply
        End Function

#End Region

#Region " Properties "

        ''' <summary>
        ''' Empty after Dispose; setting it after Dispose is ignored.
        ''' </summary>
        Public Property Url() As String
            Get
                If (m_objService Is Nothing) = False Then Return m_objService.Url
                Return String.Empty
            End Get
            Set(Value As String)
                If (m_objService Is Nothing) = False Then m_objService.Url = Value
            End Set
        End Property

        ''' <summary>
        ''' Exceptions from the proxy setter are caught, so a rejected value leaves the previous
        ''' agent in place without telling the caller.
        ''' </summary>
        Public Property UserAgent() As String
            Get
                If (m_objService Is Nothing) = False Then Return m_objService.UserAgent
                Return String.Empty
            End Get
            Set(Value As String)
                If (m_objService Is Nothing) = False Then
                    Try
                        m_objService.UserAgent = Value
                    Catch theException As Exception
                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored on the service and read by GetWebRequest on the next call; it is not sent by
        ''' itself.
        ''' </summary>
        Public Property AuthHeader() As String
            Get
                If (m_objService Is Nothing) = False Then Return m_objService.AuthHeader
                Return String.Empty
            End Get
            Set(Value As String)
                If (m_objService Is Nothing) = False Then
                    Try
                        m_objService.AuthHeader = Value
                    Catch theException As Exception
                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' The base proxy holds the value, with exceptions from its setter caught.
        ''' </summary>
        Public Property Timeout() As Int32
            Get
                If (m_objService Is Nothing) = False Then Return m_objService.Timeout
                ' Nothing converts to 0 for Int32, so after Dispose the getter returns 0.
                Return Nothing
            End Get
            Set(Value As Int32)
                If (m_objService Is Nothing) = False Then
                    Try
                        m_objService.Timeout = Value
                    Catch theException As Exception
                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored on the service and applied by GetWebRequest on the next request.
        ''' </summary>
        Public Property SendChunked() As Boolean
            Get
                If (m_objService Is Nothing) = False Then Return m_objService.SendChunked
                Return False
            End Get
            Set(Value As Boolean)
                If (m_objService Is Nothing) = False Then m_objService.SendChunked = Value
            End Set
        End Property

        ''' <summary>
        ''' Stored on the service and applied by GetWebRequest on the next request; True until
        ''' changed.
        ''' </summary>
        Public Property KeepAliveService() As Boolean
            Get
                If (m_objService Is Nothing) = False Then Return m_objService.KeepAliveService
                Return False
            End Get
            Set(Value As Boolean)
                If (m_objService Is Nothing) = False Then m_objService.KeepAliveService = Value
            End Set
        End Property

        ''' <summary>
        ''' Gets or sets the proxy on the underlying service. Exceptions from the setter are caught,
        ''' and after Dispose the getter returns Nothing.
        ''' </summary>
        Public Property Proxy() As System.Net.IWebProxy
            Get
                If (m_objService Is Nothing) = False Then Return m_objService.Proxy
                Return Nothing
            End Get
            Set(Value As System.Net.IWebProxy)
                If (m_objService Is Nothing) = False Then
                    Try
                        m_objService.Proxy = Value
                    Catch theException As Exception
                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Reflects only the latest call made through this wrapper; empty before the first call and
        ''' after Dispose.
        ''' </summary>
        Public ReadOnly Property GetRequestXml() As String
            Get
                If (m_objService Is Nothing) = False Then Return m_objService.GetRequestXml
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' Empty before the first reply, after a reply failed to parse, and after Dispose.
        ''' </summary>
        Public ReadOnly Property GetResponseXml() As String
            Get
                If (m_objService Is Nothing) = False Then Return m_objService.GetResponseXml
                Return String.Empty
            End Get
        End Property

#End Region

#Region " Deterministic Finalization "

        ''' <summary>
        ''' Disposes the service and drops it, so a second call does nothing. Afterwards the
        ''' properties fall back to their defaults and the payment methods can no longer be used.
        ''' </summary>
        Public Sub Dispose()
            If (m_objService Is Nothing) = False Then
                m_objService.Dispose()
                m_objService = Nothing
            End If
        End Sub

#End Region

#Region " Classes "

        ''' <summary>
        ''' Plain string property bag returned by SplitPayment, AddPayment, UpdatePayment and
        ''' DeletePayment. Its property names match the proxy reply so that CopyClass can fill it;
        ''' renaming a property here would change what gets copied.
        ''' </summary>
        Public Class PaymentResponse
            Private responseCodeField As String

            Private messageField As String

            Private errorNumberField As String

            Private paymentReferenceField As String

            Public Property ResponseCode() As String
                Get
                    Return Me.responseCodeField
                End Get
                Set(ByVal value As String)
                    Me.responseCodeField = value
                End Set
            End Property

            Public Property Message() As String
                Get
                    Return Me.messageField
                End Get
                Set(ByVal value As String)
                    Me.messageField = value
                End Set
            End Property

            Public Property ErrorNumber() As String
                Get
                    Return Me.errorNumberField
                End Get
                Set(ByVal value As String)
                    Me.errorNumberField = value
                End Set
            End Property

            Public Property PaymentReference() As String
                Get
                    Return Me.paymentReferenceField
                End Get
                Set(ByVal value As String)
                    Me.paymentReferenceField = value
                End Set
            End Property
        End Class

        ''' <summary>
        ''' String property bag for PaymentStatus replies, holding the response status and the
        ''' payment detail fields. Every value, including amounts, dates and card data, stays a
        ''' string exactly as received.
        ''' </summary>
        Public Class CheckPaymentStatusResponse
            Private responseCodeField As String

            Private messageField As String

            Private errorNumberField As String

            Private paymentReferenceField As String

            Private transactionDateField As String

            Private transactionTimeField As String

            Private tenderTypeField As String

            Private transactionTypeField As String

            Private currencyCodeField As String

            Private transactionValueField As String

            Private operatorIdField As String

            Private departmentIdField As String

            Private deviceIdField As String

            Private authCodeField As String

            Private cardSchemeField As String

            Private tokenField As String

            Private authMessageField As String

            Private panIINField As String

            Private panLastFourField As String

            Private gratuityField As String

            Public Property ResponseCode() As String
                Get
                    Return Me.responseCodeField
                End Get
                Set(ByVal value As String)
                    Me.responseCodeField = value
                End Set
            End Property

            Public Property Message() As String
                Get
                    Return Me.messageField
                End Get
                Set(ByVal value As String)
                    Me.messageField = value
                End Set
            End Property

            Public Property ErrorNumber() As String
                Get
                    Return Me.errorNumberField
                End Get
                Set(ByVal value As String)
                    Me.errorNumberField = value
                End Set
            End Property

            Public Property PaymentReference() As String
                Get
                    Return Me.paymentReferenceField
                End Get
                Set(ByVal value As String)
                    Me.paymentReferenceField = value
                End Set
            End Property

            Public Property TransactionDate() As String
                Get
                    Return Me.transactionDateField
                End Get
                Set(ByVal value As String)
                    Me.transactionDateField = value
                End Set
            End Property

            Public Property TransactionTime() As String
                Get
                    Return Me.transactionTimeField
                End Get
                Set(ByVal value As String)
                    Me.transactionTimeField = value
                End Set
            End Property

            Public Property TenderType() As String
                Get
                    Return Me.tenderTypeField
                End Get
                Set(ByVal value As String)
                    Me.tenderTypeField = value
                End Set
            End Property

            Public Property TransactionType() As String
                Get
                    Return Me.transactionTypeField
                End Get
                Set(ByVal value As String)
                    Me.transactionTypeField = value
                End Set
            End Property

            Public Property CurrencyCode() As String
                Get
                    Return Me.currencyCodeField
                End Get
                Set(ByVal value As String)
                    Me.currencyCodeField = value
                End Set
            End Property

            Public Property TransactionValue() As String
                Get
                    Return Me.transactionValueField
                End Get
                Set(ByVal value As String)
                    Me.transactionValueField = value
                End Set
            End Property

            Public Property OperatorId() As String
                Get
                    Return Me.operatorIdField
                End Get
                Set(ByVal value As String)
                    Me.operatorIdField = value
                End Set
            End Property

            Public Property DepartmentId() As String
                Get
                    Return Me.departmentIdField
                End Get
                Set(ByVal value As String)
                    Me.departmentIdField = value
                End Set
            End Property

            Public Property DeviceId() As String
                Get
                    Return Me.deviceIdField
                End Get
                Set(ByVal value As String)
                    Me.deviceIdField = value
                End Set
            End Property

            Public Property AuthCode() As String
                Get
                    Return Me.authCodeField
                End Get
                Set(ByVal value As String)
                    Me.authCodeField = value
                End Set
            End Property

            Public Property CardScheme() As String
                Get
                    Return Me.cardSchemeField
                End Get
                Set(ByVal value As String)
                    Me.cardSchemeField = value
                End Set
            End Property

            Public Property Token() As String
                Get
                    Return Me.tokenField
                End Get
                Set(ByVal value As String)
                    Me.tokenField = value
                End Set
            End Property

            Public Property AuthMessage() As String
                Get
                    Return Me.authMessageField
                End Get
                Set(ByVal value As String)
                    Me.authMessageField = value
                End Set
            End Property

            Public Property PanIIN() As String
                Get
                    Return Me.panIINField
                End Get
                Set(ByVal value As String)
                    Me.panIINField = value
                End Set
            End Property

            Public Property PanLastFour() As String
                Get
                    Return Me.panLastFourField
                End Get
                Set(ByVal value As String)
                    Me.panLastFourField = value
                End Set
            End Property

            Public Property Gratuity() As String
                Get
                    Return Me.gratuityField
                End Get
                Set(ByVal value As String)
                    Me.gratuityField = value
                End Set
            End Property
        End Class

        ''' <summary>
        ''' String property bag for BulkCloudPaymentsStatus. RecordCount and CloudPaymentData are
        ''' left unparsed, so callers must interpret them.
        ''' </summary>
        Public Class BulkCloudPaymentsResponse
            Private responseCodeField As String

            Private messageField As String

            Private errorNumberField As String

            Private recordCountField As String

            Private cloudPaymentDataField As String

            Public Property ResponseCode() As String
                Get
                    Return Me.responseCodeField
                End Get
                Set(ByVal value As String)
                    Me.responseCodeField = value
                End Set
            End Property

            Public Property Message() As String
                Get
                    Return Me.messageField
                End Get
                Set(ByVal value As String)
                    Me.messageField = value
                End Set
            End Property

            Public Property ErrorNumber() As String
                Get
                    Return Me.errorNumberField
                End Get
                Set(ByVal value As String)
                    Me.errorNumberField = value
                End Set
            End Property

            Public Property RecordCount() As String
                Get
                    Return Me.recordCountField
                End Get
                Set(ByVal value As String)
                    Me.recordCountField = value
                End Set
            End Property

            Public Property CloudPaymentData() As String
                Get
                    Return Me.cloudPaymentDataField
                End Get
                Set(ByVal value As String)
                    Me.cloudPaymentDataField = value
                End Set
            End Property
        End Class

#End Region

    End Class

End Namespace
