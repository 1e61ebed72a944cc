' Gives callers one object for talking to the voucher web service: it sets HTTP transport options
' and issues voucher calls such as issue, use, reverse and poll. The outer class creates one inner
' client in its constructor and forwards each property to it, returning defaults once Dispose has
' released it. The inner client overrides the pipeline hooks. Each outgoing request gets
' keep-alive, chunking, an optional Basic Authorization header and a service point connection
' limit. The request writer is retained, and each reply is copied in indented form and then has
' its SOAP header cut out before deserialization. The captured request and reply text is
' overwritten on every call.
Namespace SoapApis
    Public Class cPosLinkVoucherSoapRequests

        ''' <summary>
        ''' Set in the constructor and cleared only by Dispose. Every property guards against it
        ''' being Nothing.
        ''' </summary>
        Private m_objService As cPosLinkVoucherService = Nothing


        Public Sub New()
            MyBase.New()
            m_objService = New cPosLinkVoucherService
        End Sub


        ''' <summary>
        ''' Service address. After Dispose, reading returns an empty string and writing is ignored.
        ''' </summary>
        Public Property Url() As String
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.Url
                End If
                Return String.Empty
            End Get

            Set(value As String)
                If m_objService IsNot Nothing Then
                    m_objService.Url = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stops a pending call. Exceptions from the underlying abort are swallowed, so the caller
        ''' never sees them.
        ''' </summary>
        Public Sub Abort()
            If m_objService IsNot Nothing Then
                Try
                    m_objService.Abort()
                Catch ex As Exception

                End Try
            End If
        End Sub

        ''' <summary>
        ''' Shortens the idle lifetime of pooled connections through the inner client. It has no
        ''' effect until a request has been sent.
        ''' </summary>
        Public Sub KillConnections()
            If m_objService IsNot Nothing Then
                m_objService.KillConnections()
            End If
        End Sub

        Public Property UserAgent() As String
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.UserAgent
                End If
                Return String.Empty
            End Get

            Set(value As String)
                ' A user agent the client will not accept is discarded quietly, and the old one
                ' remains.
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.UserAgent = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Used as the token after "Basic " in the Authorization header of later requests, exactly
        ''' as supplied. An empty value means no header is sent.
        ''' </summary>
        Public Property AuthHeader() As String
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.AuthHeader
                End If
                Return String.Empty
            End Get

            Set(value As String)
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.AuthHeader = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Reads 0 once disposed. A value the client throws on is discarded.
        ''' </summary>
        Public Property Timeout() As Integer
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.Timeout
                End If
                Return 0
            End Get
            Set(value As Integer)
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.Timeout = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' The flag is applied to each HTTP request when GetWebRequest builds it, not to a request
        ''' already in flight.
        ''' </summary>
        Public Property SendChunked() As Boolean
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.SendChunked
                End If
                Return False
            End Get
            Set(value As Boolean)
                If m_objService IsNot Nothing Then
                    m_objService.SendChunked = value
                End If

            End Set
        End Property

        ''' <summary>
        ''' True unless changed, because the inner constructor turns keep-alive on.
        ''' </summary>
        Public Property KeepAliveService() As Boolean
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.KeepAliveService
                End If
                Return False
            End Get
            Set(value As Boolean)
                If m_objService IsNot Nothing Then
                    m_objService.KeepAliveService = value
                End If

            End Set
        End Property

        Public Property Proxy() As System.Net.IWebProxy
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.Proxy
                End If
                Return Nothing
            End Get
            Set(value As System.Net.IWebProxy)
                ' If assigning the proxy throws, the error is dropped and the earlier proxy stays.
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.Proxy = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Request markup from the last call with escaped angle brackets restored. It is empty if
        ''' nothing has been sent yet or the client is disposed.
        ''' </summary>
        Public ReadOnly Property GetRequestXml As String
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.GetRequestXml
                End If
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' Formatted reply of the last call, still including its SOAP header, because it is saved
        ''' before the header is cut.
        ''' </summary>
        Public ReadOnly Property GetResponseXml As String
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.GetResponseXml
                End If
                Return String.Empty
            End Get
        End Property


        ''' <summary>
        ''' Disposes the inner client once and forgets it. A second call does nothing because the
        ''' reference is already Nothing.
        ''' </summary>
        Public Sub Dispose()
            If m_objService IsNot Nothing Then
                m_objService.Dispose()
                m_objService = Nothing
            End If
        End Sub

        ''' <summary>
        ''' The service methods call the inner client without a Nothing check, so they need Dispose
        ''' not to have run. The key string is forwarded as is.
        ''' </summary>
        Public Function ServiceTest(ByVal szKey As String) As PosLinkVoucherWebService.cServiceTestResult
            Return m_objService.ServiceTest(szKey)
        End Function

        ''' <summary>
        ''' Pass-through call. The reply object comes straight from the service.
        ''' </summary>
        Public Function SetLastUpdateDate(ByVal szKey As String) As PosLinkVoucherWebService.cSetUpdateDateResult
            Return m_objService.SetLastUpdateDate(szKey)
        End Function

        ''' <summary>
        ''' bGetALL is sent unchanged. Its effect on the reply is decided by the service.
        ''' </summary>
        Public Function PollReceiptVouchers(ByVal szKey As String, ByVal bGetALL As Boolean) As PosLinkVoucherWebService.cPollReceiptVouchersResult
            Return m_objService.PollReceiptVouchers(szKey, bGetALL)
        End Function

        Public Function OnReverseVoucher(ByVal szKey As String, ByVal szRef As String) As PosLinkVoucherWebService.cOnUseVoucherResult
            Return m_objService.OnReverseVoucher(szKey, szRef)
        End Function

        ''' <summary>
        ''' The voucher numbers and print counts travel as single strings and are not parsed or
        ''' checked here.
        ''' </summary>
        Public Function OnIssueMultiVoucher(ByVal szKey As String, ByVal szVoucherNos As String, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szPrintCounts As String) As PosLinkVoucherWebService.cOnIssueMultiVoucherResult
            Return m_objService.OnIssueMultiVoucher(szKey, szVoucherNos, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, szPrintCounts)
        End Function

        ''' <summary>
        ''' The date and time go out as separate integer fields, with no range checking in this
        ''' method.
        ''' </summary>
        Public Function OnUseVoucher(ByVal szKey As String, ByVal szVoucherCode As String, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal bUse As Boolean, ByVal bFromBackupFile As Boolean) As PosLinkVoucherWebService.cOnUseVoucherResult
            Return m_objService.OnUseVoucher(szKey, szVoucherCode, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, bUse, bFromBackupFile)
        End Function

        ''' <summary>
        ''' The voucher number and print count are forwarded as given. An invalid date is left for
        ''' the service to reject.
        ''' </summary>
        Public Function OnIssueVoucher(ByVal szKey As String, ByVal lVoucherNo As Long, ByVal lCustomerNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iPrintCount As Integer) As PosLinkVoucherWebService.cOnIssueVoucherResult
            Return m_objService.OnIssueVoucher(szKey, lVoucherNo, lCustomerNo, iDay, iMonth, iYear, iHour, iMin, iPrintCount)
        End Function

        ''' <summary>
        ''' Client subclass that customizes request creation and message reading and remembers the
        ''' last exchange. Its state is per instance and is replaced by each new call.
        ''' </summary>
        Public Class cPosLinkVoucherService
            Inherits PosLinkVoucherWebService.PosLinkVoucherWebService

            Private m_bKeepAlive As Boolean
            ''' <summary>
            ''' Applied to the service point of each request. Setting it to 0 or below disables that
            ''' adjustment.
            ''' </summary>
            Private m_iConnectionLimit As Integer = 6
            Private m_bSendChunked As Boolean
            Private m_szAuthHeader As String = String.Empty
            ''' <summary>
            ''' Remembered from the most recent request so KillConnections has something to act on.
            ''' It stays Nothing before the first call.
            ''' </summary>
            Private m_objSerivePoint As System.Net.ServicePoint
            ''' <summary>
            ''' Holds the wrapper built for the latest outgoing message. GetRequestXml reads its Xml
            ''' text.
            ''' </summary>
            Private m_objXmlWriter As XmlWriterSpy
            ''' <summary>
            ''' Indented reply text. It is reset to empty when parsing fails, so an old reply does
            ''' not appear for a failed call.
            ''' </summary>
            Private m_sResponse As String = String.Empty

            ''' <summary>
            ''' Extra header strings given to every message writer from now on. Only ClearHeaders
            ''' empties the list.
            ''' </summary>
            Private m_arrHeaders As New ArrayList

            Public Sub ClearHeaders()
                m_arrHeaders.Clear()
            End Sub

            Public Sub AddHeader(szHeader As String)
                m_arrHeaders.Add(szHeader)
            End Sub

            Protected Overrides Function GetWriterForMessage(message As System.Web.Services.Protocols.SoapClientMessage, bufferSize As Integer) As System.Xml.XmlWriter
                ' Wrapping the base writer and storing the wrapper lets the outgoing XML be read
                ' back after sending.
                m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

                ' All queued headers are passed to the writer before the message body is written.
                For Each szHeader As String In m_arrHeaders
                    m_objXmlWriter.AddHeader(szHeader)
                Next

                Return m_objXmlWriter
            End Function

            Protected Overrides Function GetReaderForMessage(message As System.Web.Services.Protocols.SoapClientMessage, bufferSize As Integer) As System.Xml.XmlReader
                ' The reply is loaded fully into memory, which uses up this reader. A new reader
                ' over edited text is returned instead.
                Dim objXmlReader As System.Xml.XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
                Dim objXmlDoc As New System.Xml.XmlDocument

                ' A Load failure is passed on to the caller with its original cause.
                Try
                    objXmlDoc.Load(objXmlReader)
                Catch ex As Exception
                    ' Resetting here keeps GetResponseXml from showing an earlier call's reply
                    ' after this one failed.
                    m_sResponse = String.Empty
                    Throw
                End Try

                ' The indented copy is made from the untouched document, before the header is
                ' removed.
                Dim sw As New System.IO.StringWriter()
                Dim xw As New System.Xml.XmlTextWriter(sw)
                xw.Formatting = System.Xml.Formatting.Indented
                objXmlDoc.WriteTo(xw)
                m_sResponse = sw.ToString()

                sw.Close()
                sw.Dispose()
                xw.Close()

                ' The compact markup that is searched and edited below.
                Dim strXML As String = objXmlDoc.InnerXml.ToString

                'Versions of .Net less than 3.5 they don't implement the IHeaderWriter interface
                'so the XML for the AuditHeader (which we put in the soap request) still gets added to the soap request.
                If strXML IsNot Nothing AndAlso strXML.Length > 0 Then

                    Dim sEndTag As String = "</s:Header>"
                    Dim iStartPos As Integer = strXML.IndexOf("<s:Header>")
                    Dim iEndPos As Integer = strXML.IndexOf(sEndTag)

                    Dim iLength As Integer = iEndPos - iStartPos
                    ' Cuts from the first "<s:Header>" to the end of the first "</s:Header>". For
                    ' "<x><s:Header>ab</s:Header></x>", the start is 3 and the end is 15, giving
                    ' 12 + 11 = 23 removed characters and leaving "<x></x>". Tags written with a
                    ' different prefix or carrying attributes do not match and are kept.
                    If iStartPos > -1 AndAlso iEndPos > -1 Then
                        iLength = iLength + sEndTag.Length

                        strXML = strXML.Remove(iStartPos, iLength)
                    End If
                End If

                ' Deserialization reads from this reader over the edited string, so the removed
                ' header never reaches the base class.
                Dim objXmlReader2 As System.Xml.XmlReader = System.Xml.XmlReader.Create(New System.IO.StringReader(strXML))
                Return objXmlReader2
            End Function


            Public ReadOnly Property GetResponseXml As String
                Get
                    If m_sResponse Is Nothing Then
                        Return String.Empty
                    End If
                    Return m_sResponse
                End Get
            End Property

            Public ReadOnly Property GetRequestXml As String
                Get
                    If m_objXmlWriter Is Nothing Then
                        Return String.Empty
                    End If

                    ' Taken from the writer of the last request only. Earlier calls are not kept.
                    Dim sResult As String = m_objXmlWriter.Xml

                    'Api doesn't like this
                    sResult = sResult.Replace("&gt;", ">")
                    ' For example, "a &gt; b" becomes "a > b". Entities other than these two pass
                    ' through unchanged.
                    sResult = sResult.Replace("&lt;", "<")
                    Return sResult
                End Get
            End Property

            ''' <summary>
            ''' Called before each request is sent. Non-HTTP requests skip all of the settings and
            ''' are returned as built.
            ''' </summary>
            Protected Overrides Function GetWebRequest(uri As System.Uri) As System.Net.WebRequest
                Dim objWebRequest As System.Net.WebRequest = MyBase.GetWebRequest(uri)

                If objWebRequest IsNot Nothing AndAlso TypeOf objWebRequest Is System.Net.HttpWebRequest Then

                    CType(objWebRequest, System.Net.HttpWebRequest).KeepAlive = m_bKeepAlive
                    CType(objWebRequest, System.Net.HttpWebRequest).SendChunked = m_bSendChunked

                    ' No header is added when the value is empty. If adding it throws, the request
                    ' proceeds without authorization.
                    If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                        Try
                            CType(objWebRequest, System.Net.HttpWebRequest).Headers.Add("Authorization", "Basic " + m_szAuthHeader)
                        Catch ex As Exception

                        End Try
                    End If

                    ' Requests to one host share a service point, so the limit set here applies to
                    ' every client using that host. The reference is also kept for
                    ' KillConnections.
                    m_objSerivePoint = CType(objWebRequest, System.Net.HttpWebRequest).ServicePoint
                    If ConnectionLimit > 0 AndAlso m_objSerivePoint IsNot Nothing Then
                        ' The limit is assigned only when it differs, avoiding a write on each
                        ' call.
                        If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then
                            m_objSerivePoint.ConnectionLimit = ConnectionLimit
                        End If

                        ' Sleep(0) just yields the current time slice when all allowed connections
                        ' are in use. The request is returned immediately either way.
                        If m_objSerivePoint.CurrentConnections = ConnectionLimit Then
                            System.Threading.Thread.Sleep(0)
                        End If
                    End If
                End If

                Return objWebRequest
            End Function

            Protected Overrides Function GetWebResponse(request As System.Net.WebRequest) As System.Net.WebResponse
                Return MyBase.GetWebResponse(request)
            End Function

            ''' <summary>
            ''' When the remembered service point has connections open, it sets MaxIdleTime to 100
            ''' ms so idle ones are closed quickly. Busy connections are not touched.
            ''' </summary>
            Public Sub KillConnections()
                If m_objSerivePoint IsNot Nothing Then
                    If m_objSerivePoint.CurrentConnections > 0 Then
                        m_objSerivePoint.MaxIdleTime = 100
                    End If
                End If
            End Sub

            Protected Overrides Sub Dispose(disposing As Boolean)
                MyBase.Dispose(disposing)
            End Sub

            Public Property KeepAliveService() As Boolean
                Get
                    Return m_bKeepAlive
                End Get
                Set(value As Boolean)
                    m_bKeepAlive = value
                End Set
            End Property

            Public Property ConnectionLimit() As Integer
                Get
                    Return m_iConnectionLimit
                End Get
                Set(value As Integer)
                    m_iConnectionLimit = value
                End Set
            End Property

            Public Property SendChunked() As Boolean
                Get
                    Return m_bSendChunked
                End Get
                Set(value As Boolean)
                    m_bSendChunked = value
                End Set
            End Property

            Public Property AuthHeader() As String
                Get
                    Return m_szAuthHeader
                End Get
                Set(value As String)
                    m_szAuthHeader = value
                End Set
            End Property

            ''' <summary>
            ''' Turns keep-alive on. Chunking stays off and the auth value empty until the caller
            ''' sets them.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                m_bKeepAlive = True
            End Sub
        End Class
    End Class

End Namespace
