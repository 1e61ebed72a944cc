' Wraps the generated SOAP proxy for the room service so that callers can post charges and
' settlements, check rooms out, and query room and account data. Callers can also control the HTTP
' transport and inspect the raw XML. Each public operation forwards its arguments unchanged to a
' private nested-proxy instance and returns that proxy's result object. The nested subclass does
' three things: it adjusts every outgoing HttpWebRequest (keep-alive, chunked sending, a Basic
' Authorization header and the service point connection limit); it wraps the message writer to
' capture the request; and it buffers the response so that an indented copy is kept and the SOAP
' header is cut out before deserialization. Settings take effect only for requests built after
' they are made, and the captured XML describes only the last call.
Imports System.Web.Services.Protocols
Imports System.Web.Services
Imports System.Net
Imports System.Xml
Imports System.IO

Namespace SoapApis
Public Class cPosLinkRoomSoapRequests

    ''' <summary>
    ''' Replaced by Nothing in Dispose. The property accessors test for that and fall back to empty,
    ''' zero, False or Nothing.
    ''' </summary>
    Private m_objService As cPosLinkRoomService = Nothing
    Public Sub New()
        m_objService = New cPosLinkRoomService
    End Sub
    Public Property Url() As String
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.Url
            End If
            Return String.Empty
        End Get
        Set(value As String)
            If Not m_objService Is Nothing Then
                m_objService.Url = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Any exception from cancelling the in-progress call is swallowed.
    ''' </summary>
    Public Sub Abort()
        If Not m_objService Is Nothing Then
            Try
                m_objService.Abort()
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Delegates to the nested proxy, which acts on the service point captured by the latest
    ''' request only.
    ''' </summary>
    Public Sub KillConnections()
        If Not m_objService Is Nothing Then
            m_objService.KillConnections()
        End If
    End Sub
    Public Property UserAgent() As String
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.UserAgent
            End If
            Return String.Empty
        End Get
        Set(value As String)
            If Not m_objService Is Nothing Then
                ' Errors from setting the user agent are discarded, leaving the earlier value in
                ' place.
                Try
                    m_objService.UserAgent = value
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property
    ''' <summary>
    ''' Stored on the nested proxy and read only when a request is built, so a change affects only
    ''' requests created afterwards.
    ''' </summary>
    Public Property AuthHeader() As String
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.AuthHeader
            End If
            Return String.Empty
        End Get
        Set(value As String)
            If Not m_objService Is Nothing Then
                Try
                    m_objService.AuthHeader = value
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property
    ''' <summary>
    ''' Milliseconds for the proxy's calls. It reads 0 after Dispose, and a refused value is
    ''' dropped.
    ''' </summary>
    Public Property Timeout() As Int32
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.Timeout
            End If
            Return 0
        End Get
        Set(value As Int32)
            If Not m_objService Is Nothing Then
                Try
                    m_objService.Timeout = value
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property
    ''' <summary>
    ''' Copied onto HttpWebRequest.SendChunked for each later HTTP request.
    ''' </summary>
    Public Property SendChunked() As Boolean
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.SendChunked
            End If
            Return False
        End Get
        Set(value As Boolean)
            If Not m_objService Is Nothing Then
                m_objService.SendChunked = value
            End If
        End Set
    End Property
    Public Property KeepAliveService() As Boolean
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.KeepAliveService
            End If
            Return False
        End Get
        Set(value As Boolean)
            If Not m_objService Is Nothing Then
                m_objService.KeepAliveService = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Assigned to the proxy; a value the proxy refuses is dropped without notice.
    ''' </summary>
    Public Property Proxy() As IWebProxy
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.Proxy
            End If
            Return Nothing
        End Get
        Set(value As IWebProxy)
            If Not m_objService Is Nothing Then
                Try
                    m_objService.Proxy = value
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Returns the serialized request of the latest call, with &amp;gt; and &amp;lt; turned back
    ''' into angle brackets.
    ''' </summary>
    Public ReadOnly Property GetRequestXml() As String
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.GetRequestXml
            End If
            Return String.Empty
        End Get
    End Property
    ''' <summary>
    ''' Includes the SOAP header, even though the reader handed to the proxy has had it removed.
    ''' </summary>
    Public ReadOnly Property GetResponseXml() As String
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.GetResponseXml
            End If
            Return String.Empty
        End Get

    End Property
    ''' <summary>
    ''' Disposes the proxy once. Later calls find Nothing and return.
    ''' </summary>
    Public Sub Dispose()
        If Not m_objService Is Nothing Then
            m_objService.Dispose()
            m_objService = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The date and time are sent as separate integer parts (day, month, year, hour, minute)
    ''' exactly as supplied, and no range check is made here.
    ''' </summary>
    Public Function AddRoomSettleMent(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal dTotalVal As Decimal, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lMediaNo As Long, ByVal szMediaDesc As String) As PosLinkRoomWebService.cAddRoomSettleMentResult
        Return m_objService.AddRoomSettleMent(szKey, iSiteID, lRoomNo, lBookingRef, dTotalVal, iClerkID, iDay, iMonth, iYear, iHour, iMin, lMediaNo, szMediaDesc)
    End Function

    Public Function CheckOutRoom(ByVal szKey As String, ByVal iSiteID As Long, ByVal lBookingRef As Long, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer) As PosLinkRoomWebService.cCheckOutRoomResult
        Return m_objService.CheckOutRoom(szKey, iSiteID, lBookingRef, iClerkID, iDay, iMonth, iYear, iHour, iMin)
    End Function

    Public Function GetRoomInfo(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long) As PosLinkRoomWebService.cGetRoomInfoResult
        Return m_objService.GetRoomInfo(szKey, iSiteID, lRoomNo)
    End Function

    ''' <summary>
    ''' All seventeen arguments reach the proxy in the same order. Their values are used as the
    ''' caller gives them.
    ''' </summary>
    Public Function AddRoomCharge(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal iItemType As Integer, ByVal lOffset As Long, ByVal iQty As Integer, ByVal szDescription As String, ByVal dTotalVal As Decimal, ByVal iClerkID As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iModifier As Integer, ByVal iPriceLevel As Integer) As PosLinkRoomWebService.cAddRoomChargeResult
        Return m_objService.AddRoomCharge(szKey, iSiteID, lRoomNo, lBookingRef, iItemType, lOffset, iQty, szDescription, dTotalVal, iClerkID, iDay, iMonth, iYear, iHour, iMin, iModifier, iPriceLevel)
    End Function

    ''' <summary>
    ''' Unlike AddRoomCharge, this method takes no hour or minute and uses a Long clerk id. The same
    ''' array instance is handed on to the proxy.
    ''' </summary>
    Public Function AddRoomChargeBulk(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal lBookingRef As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lClerkID As Long, ByVal arrItems() As PosLinkRoomWebService.cRoomChargeItem) As PosLinkRoomWebService.cAddRoomChargeBulkResult
        Return m_objService.AddRoomChargeBulk(szKey, iSiteID, lRoomNo, lBookingRef, iDay, iMonth, iYear, lClerkID, arrItems)
    End Function

    Public Function GetCheckedInRooms(ByVal szKey As String, ByVal iSiteID As Long) As PosLinkRoomWebService.cGetCheckedInRoomsResult
        Return m_objService.GetCheckedInRooms(szKey, iSiteID)
    End Function

    Public Function GetRoomAccounts(ByVal szKey As String, ByVal iSiteID As Long, ByVal lRoomNo As Long, ByVal bItemLevel As Boolean, ByVal lBookingRef As Long) As PosLinkRoomWebService.cGetRoomAccountsResult
        Return m_objService.GetRoomAccounts(szKey, iSiteID, lRoomNo, bItemLevel, lBookingRef)
    End Function

    ''' <summary>
    ''' Like the other operations, this uses m_objService without a Nothing check, so it must not be
    ''' called after Dispose.
    ''' </summary>
    Public Function ServiceTest(ByVal szKey As String) As PosLinkRoomWebService.cServiceTestResult
        Return m_objService.ServiceTest(szKey)
    End Function

    ''' <summary>
    ''' Generated proxy extended with transport settings and traffic capture. Its writer,
    ''' response-text and service-point fields are replaced on each call.
    ''' </summary>
    Public Class cPosLinkRoomService
        Inherits PosLinkRoomWebService.PosLinkRoomService

        Private m_bKeepAlive As Boolean
        Private m_iConnectionLimit As Integer
        Private m_bSendChunked As Boolean
        Private m_szAuthHeader As String
        ''' <summary>
        ''' Set from each HttpWebRequest in GetWebRequest and read later by KillConnections.
        ''' </summary>
        Private m_objSerivePoint As ServicePoint
        ''' <summary>
        ''' Writer wrapper from the most recent serialization, which GetRequestXml reads.
        ''' </summary>
        Private m_objXmlWriter As XmlWriterSpy

        Private m_sResponse As String
        ''' <summary>
        ''' Strings handed to each new writer wrapper. AddHeader appends and ClearHeaders empties
        ''' the list, and duplicates are kept.
        ''' </summary>
        Private m_arrHeaders As ArrayList

        Public Sub ClearHeaders()
            m_arrHeaders.Clear()
        End Sub
        Public Sub AddHeader(szHeader As String)
            m_arrHeaders.Add(szHeader)
        End Sub

        Protected Overrides Function GetWriterForMessage(message As System.Web.Services.Protocols.SoapClientMessage, bufferSize As Integer) As System.Xml.XmlWriter
            ' The base writer is wrapped before any headers are passed in, so each header string
            ' goes to this message's wrapper.
            m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))
            For Each s As String In m_arrHeaders
                m_objXmlWriter.AddHeader(s)
            Next
            Return m_objXmlWriter
        End Function
        ''' <summary>
        ''' The whole response is buffered into a document so it can be kept as text and then handed
        ''' back without its SOAP header. If loading throws, the error is passed on to the caller.
        ''' </summary>
        Protected Overrides Function GetReaderForMessage(message As SoapClientMessage, bufferSize As Integer) As XmlReader
            Dim objXmlReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
            Dim doc As New XmlDocument
            Try
                ' On failure, the stored text is cleared so that GetResponseXml does not show a
                ' previous call's response.
                doc.Load(objXmlReader)
            Catch ex As Exception
                m_sResponse = String.Empty
                Throw

            End Try

            Dim strWriter As StringWriter = New StringWriter()
            Dim xmlWriter As XmlTextWriter = New XmlTextWriter(strWriter)
            ' Indentation affects only the stored copy. The reader returned below is built from
            ' InnerXml, which is unindented.
            xmlWriter.Formatting = Formatting.Indented
            doc.WriteTo(xmlWriter)
            m_sResponse = strWriter.ToString()
            strWriter.Close()
            strWriter.Dispose()
            xmlWriter.Close()

            Dim sXml As String = doc.InnerXml.ToString
            If Not sXml Is Nothing AndAlso sXml.Length > 0 Then
                Dim sHeadEnd As String = "</s:Header>"
                ' A self-closing <s:Header/> does not match the literal start tag, so it is left
                ' in place. Example: for
                ' <s:Envelope><s:Header><x>1</x></s:Header><s:Body/></s:Envelope>, start is 12 and
                ' end is 30. The length 18 plus 11 gives 29 characters removed, leaving
                ' <s:Envelope><s:Body/></s:Envelope>.
                Dim iStartHeadPos As Int32 = sXml.IndexOf("<s:Header>")
                Dim iEndHeadPos As Int32 = sXml.IndexOf(sHeadEnd)
                Dim iLength As Int32 = iEndHeadPos - iStartHeadPos

                ' A header that appears only as an end tag, or not at all, leaves the text
                ' unchanged.
                If iStartHeadPos > -1 AndAlso iEndHeadPos > -1 Then
                    iLength += sHeadEnd.Length
                    sXml = sXml.Remove(iStartHeadPos, iLength)

                End If
            End If
            ' The XmlDocument has consumed the base reader, so the proxy deserializes from this
            ' new reader over the edited string.
            Dim strReader As New StringReader(sXml)
            Dim aXMLReader As XmlReader = XmlReader.Create(strReader)
            Return aXMLReader
        End Function
        Public ReadOnly Property GetResponseXml() As String
            Get
                If m_sResponse Is Nothing Then
                    Return String.Empty
                Else
                    Return m_sResponse
                End If
            End Get
        End Property
        Public ReadOnly Property GetRequestXml() As String
            Get
                ' Nothing until the first message writer is created.
                If m_objXmlWriter Is Nothing Then
                    Return String.Empty
                Else
                    ' After un-escaping, any escaped text in the request reads as markup, so this
                    ' string is for display and may not parse the way the sent message did.
                    Dim sReturn As String = m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                    Return sReturn
                End If
            End Get
        End Property

        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
            Dim objWebRequest As System.Net.WebRequest = MyBase.GetWebRequest(uri)
            ' Only HttpWebRequest instances receive the settings.
            If Not objWebRequest Is Nothing AndAlso TypeOf objWebRequest Is HttpWebRequest Then
                DirectCast(objWebRequest, HttpWebRequest).KeepAlive = m_bKeepAlive
                DirectCast(objWebRequest, HttpWebRequest).SendChunked = m_bSendChunked
                If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                    Try
                        ' Failures to add the header are swallowed, and the request goes out
                        ' without Authorization.
                        DirectCast(objWebRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " + m_szAuthHeader)
                    Catch ex As Exception

                    End Try
                End If
                m_objSerivePoint = DirectCast(objWebRequest, HttpWebRequest).ServicePoint

                ' The limit is copied to the service point only when it differs there.
                ' Non-positive values skip this block.
                If ConnectionLimit > 0 AndAlso Not m_objSerivePoint Is Nothing Then
                    If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then m_objSerivePoint.ConnectionLimit = ConnectionLimit
                    ' Thread.Sleep(0) yields once when the count equals the limit. Control returns
                    ' at once and the request proceeds.
                    If m_objSerivePoint.CurrentConnections = ConnectionLimit Then Threading.Thread.Sleep(0)
                End If
            End If
            Return objWebRequest

        End Function
        ''' <summary>
        ''' Passes straight to the base class; no response handling is added here.
        ''' </summary>
        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
            Return MyBase.GetWebResponse(request)
        End Function
        Public Sub KillConnections()
            If Not m_objSerivePoint Is Nothing Then
                If m_objSerivePoint.CurrentConnections > 0 Then
                    ' Pooled connections that sit idle longer than 100 ms are then closed by the
                    ' service point. With no connections open, nothing changes.
                    m_objSerivePoint.MaxIdleTime = 100
                End If
            End If
        End Sub
        ''' <summary>
        ''' Only forwards to the base. The captured XML and the header list are left as they are.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            MyBase.Dispose(disposing)
        End Sub
        Public Property KeepAliveService() As Boolean
            Get
                Return m_bKeepAlive
            End Get
            Set(ByVal value As Boolean)
                m_bKeepAlive = value
            End Set
        End Property
        ''' <summary>
        ''' The outer class in this file never sets this property, so through it the limit stays at
        ''' 6.
        ''' </summary>
        Public Property ConnectionLimit() As Integer
            Get
                Return m_iConnectionLimit
            End Get
            Set(ByVal value As Integer)
                m_iConnectionLimit = value
            End Set
        End Property
        Public Property SendChunked() As Boolean
            Get
                Return m_bSendChunked
            End Get
            Set(ByVal value As Boolean)
                m_bSendChunked = value
            End Set
        End Property
        Public Property AuthHeader() As String
            Get
                Return m_szAuthHeader
            End Get
            Set(ByVal value As String)
                m_szAuthHeader = value
            End Set
        End Property
        ''' <summary>
        ''' SendChunked keeps its False default. Keep-alive starts True, and the response text
        ''' starts empty rather than Nothing.
        ''' </summary>
        Public Sub New()
            m_iConnectionLimit = 6
            m_szAuthHeader = String.Empty
            m_sResponse = String.Empty
            m_arrHeaders = New ArrayList
            m_bKeepAlive = True
        End Sub
    End Class

End Class
End Namespace
