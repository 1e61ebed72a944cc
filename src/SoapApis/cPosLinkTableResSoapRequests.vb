' Wraps a SOAP client class for the table reservation service so callers can set transport options
' and make its web calls through one object. The outer class owns a single inner client, created
' in the constructor and released by Dispose; each property forwards to it and falls back to an
' empty or default value once it is gone. The inner client hooks the request pipeline.
' GetWebRequest applies keep-alive, chunking, Basic authorization and connection limits to each
' HTTP request, and GetWriterForMessage keeps the writer used for the outgoing XML.
' GetReaderForMessage keeps a formatted copy of the reply and strips its SOAP header before the
' base class reads it. GetRequestXml and GetResponseXml then report what the latest call sent and
' received.
Namespace SoapApis

    Public Class cPosLinkTableResSoapRequests

        ''' <summary>
        ''' The only reference to the inner client. Dispose sets it to Nothing, which is why each
        ''' member below tests it first.
        ''' </summary>
        Private m_objService As cPosLinkTableResService = Nothing

        Public Sub New()
            MyBase.New()
            m_objService = New cPosLinkTableResService
        End Sub

        ''' <summary>
        ''' Endpoint address of the inner client. After Dispose the getter returns an empty string
        ''' and the setter does nothing.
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
        ''' Cancels a call in progress on the inner client. Any exception from the abort is
        ''' discarded, so this never throws to the caller.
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
        ''' Forwards to the inner KillConnections, which acts on the connection pool of the last
        ''' request made.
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
                If m_objService IsNot Nothing Then
                    ' A value the client rejects is dropped without error, leaving the previous
                    ' user agent in place.
                    Try
                        m_objService.UserAgent = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' The value becomes the credential part of a Basic Authorization header on each later
        ''' request. It is sent unchanged, so any encoding has to be done by the caller.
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
        ''' After Dispose this reads as 0, and a timeout the client rejects is dropped silently.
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
        ''' Only stored here. GetWebRequest copies it onto each HTTP request created afterwards.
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
        ''' Starts as True from the inner constructor and is read again for every new request.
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
                If m_objService IsNot Nothing Then
                    ' A proxy the client refuses is ignored, so the previous proxy stays in use.
                    Try
                        m_objService.Proxy = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Outgoing XML of the most recent call with its angle-bracket entities turned back into
        ''' characters. It is empty before the first call or after Dispose.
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
        ''' Indented copy of the most recent reply. It still contains the SOAP header, because it is
        ''' captured before the header is removed.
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
        ''' Releases the inner client and drops the reference. Afterwards the properties return
        ''' defaults, but the service calls at the end of the class need a live client.
        ''' </summary>
        Public Sub Dispose()
            If m_objService IsNot Nothing Then
                m_objService.Dispose()
                m_objService = Nothing
            End If
        End Sub

        ''' <summary>
        ''' SOAP client subclass that adds transport settings and captures the XML of each exchange.
        ''' Its fields are overwritten on every call, so they describe only the latest request and
        ''' reply.
        ''' </summary>
        Public Class cPosLinkTableResService
            Inherits PosLinkTableResWebService.PosLinkTableResService

            Private m_bKeepAlive As Boolean
            ''' <summary>
            ''' Connection limit pushed onto the service point for each request. A value of 0 or
            ''' less leaves the service point untouched.
            ''' </summary>
            Private m_iConnectionLimit As Integer = 6
            Private m_bSendChunked As Boolean
            Private m_szAuthHeader As String = String.Empty
            ''' <summary>
            ''' Service point of the last request, kept so KillConnections can act on it later. It
            ''' is Nothing until a request has been made.
            ''' </summary>
            Private m_objSerivePoint As System.Net.ServicePoint
            ''' <summary>
            ''' Wrapper around the writer of the last serialized request. GetRequestXml reads its
            ''' Xml text.
            ''' </summary>
            Private m_objXmlWriter As XmlWriterSpy
            ''' <summary>
            ''' Formatted copy of the last reply. It is cleared when a reply cannot be parsed, so a
            ''' stale reply is not reported for a failed call.
            ''' </summary>
            Private m_sResponse As String = String.Empty

            ''' <summary>
            ''' Header strings handed to each new message writer. They persist across calls until
            ''' ClearHeaders is called.
            ''' </summary>
            Private m_arrHeaders As New ArrayList

            Public Sub ClearHeaders()
                m_arrHeaders.Clear()
            End Sub

            Public Sub AddHeader(szHeader As String)
                m_arrHeaders.Add(szHeader)
            End Sub

            Protected Overrides Function GetWriterForMessage(message As System.Web.Services.Protocols.SoapClientMessage, bufferSize As Integer) As System.Xml.XmlWriter
                ' The base writer is wrapped and the wrapper is kept in a field, so the request
                ' text can still be read after the call returns.
                m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

                ' Every stored header is passed to the new writer before the base class starts
                ' serializing the message.
                For Each szHeader As String In m_arrHeaders
                    m_objXmlWriter.AddHeader(szHeader)
                Next

                Return m_objXmlWriter
            End Function

            Protected Overrides Function GetReaderForMessage(message As System.Web.Services.Protocols.SoapClientMessage, bufferSize As Integer) As System.Xml.XmlReader
                ' The whole reply is buffered into a document so it can be copied and edited
                ' before deserialization. Load consumes the original reader, so only the reader
                ' built at the end is handed on.
                Dim objXmlReader As System.Xml.XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
                Dim objXmlDoc As New System.Xml.XmlDocument

                ' A failed Load is raised here with its own error, so processing does not
                ' continue with an empty document.
                Try
                    objXmlDoc.Load(objXmlReader)
                Catch ex As Exception
                    ' Clearing here keeps GetResponseXml from returning the previous call's reply.
                    m_sResponse = String.Empty
                    Throw
                End Try

                ' Pretty-prints the parsed reply into m_sResponse before any editing takes place.
                Dim sw As New System.IO.StringWriter()
                Dim xw As New System.Xml.XmlTextWriter(sw)
                xw.Formatting = System.Xml.Formatting.Indented
                objXmlDoc.WriteTo(xw)
                m_sResponse = sw.ToString()

                sw.Close()
                sw.Dispose()
                xw.Close()

                ' This is the unindented markup that the header search below works on.
                Dim strXML As String = objXmlDoc.InnerXml.ToString

                'Versions of .Net less than 3.5 they don't implement the IHeaderWriter interface
                'so the XML for the AuditHeader (which we put in the soap request) still gets added to the soap request.
                If strXML IsNot Nothing AndAlso strXML.Length > 0 Then

                    Dim sEndTag As String = "</s:Header>"
                    Dim iStartPos As Integer = strXML.IndexOf("<s:Header>")
                    Dim iEndPos As Integer = strXML.IndexOf(sEndTag)

                    Dim iLength As Integer = iEndPos - iStartPos
                    ' Removes everything from the first <s:Header> through the first </s:Header>.
                    ' For "<e><s:Header><h/></s:Header><b/></e>", the start is 3 and the end is
                    ' 17, so 14 + 11 = 25 characters go and "<e><b/></e>" remains. Only these
                    ' exact tag texts match, so a header with another prefix or with attributes
                    ' stays in place.
                    If iStartPos > -1 AndAlso iEndPos > -1 Then
                        iLength = iLength + sEndTag.Length

                        strXML = strXML.Remove(iStartPos, iLength)
                    End If
                End If

                ' The base class deserializes from this fresh reader over the edited string, so it
                ' never sees the removed header.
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

                    ' The text comes from the writer of the last request, so it reflects only the
                    ' most recent call.
                    Dim sResult As String = m_objXmlWriter.Xml

                    'Api doesn't like this
                    sResult = sResult.Replace("&gt;", ">")
                    ' For example, "&lt;x&gt;" becomes "<x>". Other entities such as &amp; are
                    ' left as they are.
                    sResult = sResult.Replace("&lt;", "<")
                    Return sResult
                End Get
            End Property

            ''' <summary>
            ''' Runs for every call before it is sent. Settings are applied only to HTTP requests,
            ''' and other request types are returned unchanged.
            ''' </summary>
            Protected Overrides Function GetWebRequest(uri As System.Uri) As System.Net.WebRequest
                Dim objWebRequest As System.Net.WebRequest = MyBase.GetWebRequest(uri)

                If objWebRequest IsNot Nothing AndAlso TypeOf objWebRequest Is System.Net.HttpWebRequest Then

                    CType(objWebRequest, System.Net.HttpWebRequest).KeepAlive = m_bKeepAlive
                    CType(objWebRequest, System.Net.HttpWebRequest).SendChunked = m_bSendChunked

                    ' An empty value adds no Authorization header. A failure to add it is ignored,
                    ' and the request then goes out without it.
                    If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                        Try
                            CType(objWebRequest, System.Net.HttpWebRequest).Headers.Add("Authorization", "Basic " + m_szAuthHeader)
                        Catch ex As Exception

                        End Try
                    End If

                    ' The service point is shared by requests to the same host, so changing its
                    ' limit affects other clients of that endpoint too. It is also saved for
                    ' KillConnections.
                    m_objSerivePoint = CType(objWebRequest, System.Net.HttpWebRequest).ServicePoint
                    If ConnectionLimit > 0 AndAlso m_objSerivePoint IsNot Nothing Then
                        ' Writes the limit only when it differs, so repeated calls with the
                        ' default of 6 change nothing.
                        If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then
                            m_objSerivePoint.ConnectionLimit = ConnectionLimit
                        End If

                        ' When every allowed connection is busy, Sleep(0) only yields the rest of
                        ' the time slice. The request is still returned at once.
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
            ''' When the last service point has open connections, this sets MaxIdleTime to 100 ms so
            ''' idle connections close soon. Active connections are not closed, and before the first
            ''' request it does nothing.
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
            ''' Keep-alive is on by default. SendChunked starts as False and AuthHeader empty, so no
            ''' Authorization header is sent until one is set.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                m_bKeepAlive = True
            End Sub
        End Class

        ''' <summary>
        ''' The service calls forward directly, without the Nothing check used by the properties, so
        ''' they need the client not to be disposed. szKey is passed through unchanged.
        ''' </summary>
        Public Function ServiceTest(ByVal szKey As String) As PosLinkTableResWebService.cServiceTestResult
            Return m_objService.ServiceTest(szKey)
        End Function

        ''' <summary>
        ''' The business date and time are sent as separate integer parts, and no range check is
        ''' done here.
        ''' </summary>
        Public Function SetCheckInStatus(ByVal szKey As String, ByVal szBookingRef As String, ByVal lTableNo As Long, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal eStatus As PosLinkTableResWebService.eCheckInStatus, ByVal lCashedOffTablesID As Long) As PosLinkTableResWebService.cSetCheckInStatusResult
            Return m_objService.SetCheckInStatus(szKey, szBookingRef, lTableNo, iBusDay, iBusMonth, iBusYear, iHour, iMin, eStatus, lCashedOffTablesID)
        End Function

        ''' <summary>
        ''' eType is passed through as given, and the day, month and year are not validated.
        ''' </summary>
        Public Function GetCashedOffTables(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eType As PosLinkTableResWebService.eNumCashedOffTablesType) As PosLinkTableResWebService.cGetCashedOffTablesResult
            Return m_objService.GetCashedOffTables(szKey, iDay, iMonth, iYear, eType)
        End Function

        Public Function GetBookingInfo(ByVal szKey As String, ByVal szBookingRef As String) As PosLinkTableResWebService.cGetBookingInfoResult
            Return m_objService.GetBookingInfo(szKey, szBookingRef)
        End Function

        ''' <summary>
        ''' The date parts pass straight through, and the reply is whatever the service returns.
        ''' </summary>
        Public Function GetLiveResBookings(ByVal szKey As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer) As PosLinkTableResWebService.cGetBookingsResult
            Return m_objService.GetLiveResBookings(szKey, iBusDay, iBusMonth, iBusYear)
        End Function


    End Class

End Namespace
