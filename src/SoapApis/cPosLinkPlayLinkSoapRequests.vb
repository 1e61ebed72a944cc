' Wraps a generated SOAP client proxy for the PlayLink booking service so that callers can set
' transport options, call its booking and check-in operations, and read back the XML of the last
' exchange. The outer class owns one instance of the nested subclass. It forwards each setting to
' that instance behind a Nothing check and passes the operation calls straight through. The nested
' class hooks three of the proxy's steps: GetWebRequest applies keep-alive, chunking, Basic
' authorization and the connection limit; GetWriterForMessage records the outgoing XML; and
' GetReaderForMessage keeps an indented copy of the response and strips its SOAP header before the
' proxy deserializes it. After Dispose, the outer properties return defaults.
Imports System.Web.Services.Protocols
Imports System.Web.Services
Imports System.Net
Imports System.Xml
Imports System.IO

Namespace SoapApis
Public Class cPosLinkPlayLinkSoapRequests

    ''' <summary>
    ''' Created in the constructor and set to Nothing only by Dispose. Each property below checks
    ''' it, so reads after Dispose return a default instead of failing.
    ''' </summary>
    Private m_objService As cPosLinkPlayLinkService = Nothing
    Public Sub New()
        m_objService = New cPosLinkPlayLinkService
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
    ''' Exceptions from aborting the pending call are discarded, so Abort can be called whether or
    ''' not a request is in progress.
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
    ''' Acts only on the service point of the most recent request. Before any call has been made,
    ''' the inner method finds none and does nothing.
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
            ' A value the proxy rejects is ignored, and the previous user agent stays in force.
            If Not m_objService Is Nothing Then
                Try
                    m_objService.UserAgent = value
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property
    ''' <summary>
    ''' GetWebRequest sends this value after "Basic " exactly as given, with no encoding applied
    ''' here. An empty value means no Authorization header is sent.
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
    ''' Passed to the proxy's request timeout in milliseconds. It reads 0 once disposed, and a
    ''' rejected value is silently dropped.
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
    ''' Reflects only the most recent call, because the inner writer wrapper is replaced each time a
    ''' request message is serialized.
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
    ''' Indented text of the last response, including its SOAP header. It is empty when no response
    ''' has been read or when the last load failed.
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
    ''' Setting the field to Nothing makes a second Dispose do nothing and switches every property
    ''' to its default-returning branch.
    ''' </summary>
    Public Sub Dispose()
        If Not m_objService Is Nothing Then
            m_objService.Dispose()
            m_objService = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Unlike the properties, the operation methods do not check for Nothing, so they must be
    ''' called before Dispose.
    ''' </summary>
    Public Function ServiceTest(ByVal szKey As String) As PosLinkPlayLinkWebService.cServiceTestResult
        Return m_objService.ServiceTest(szKey)
    End Function

    Public Function GetPlayLinkBookings(ByVal szKey As String, ByVal iBookingArea As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal eStatus As PosLinkPlayLinkWebService.eBookingStatus) As PosLinkPlayLinkWebService.cGetPlayLinkBookingsResult
        Return m_objService.GetPlayLinkBookings(szKey, iBookingArea, iDay, iMonth, iYear, eStatus)
    End Function

    Public Function GetCheckInData(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer) As PosLinkPlayLinkWebService.cGetCheckInDataResult
        Return m_objService.GetCheckInData(szKey, iDay, iMonth, iYear)
    End Function

    Public Function GetPlayLinkBooking(ByVal szKey As String, ByVal lBookingRef As Long) As PosLinkPlayLinkWebService.cGetPlayLinkBookingResult
        Return m_objService.GetPlayLinkBooking(szKey, lBookingRef)
    End Function

    Public Function GetPlayLinkBookingsDetail(ByVal szKey As String, ByVal lHeadID As Long) As PosLinkPlayLinkWebService.cGetPlayLinkBookingsDetailResult
        Return m_objService.GetPlayLinkBookingsDetail(szKey, lHeadID)
    End Function

    ''' <summary>
    ''' The file name, byte buffer and length are forwarded unchanged. lDataLength is passed as
    ''' given rather than taken from arrBuff.
    ''' </summary>
    Public Function HandlePlayLinkCheckInCheckOut(ByVal szKey As String, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal eCheckMode As PosLinkPlayLinkWebService.eBookingStatus) As PosLinkPlayLinkWebService.cHandlePlayLinkCheckInCheckOutResult
        Return m_objService.HandlePlayLinkCheckInCheckOut(szKey, sFileName, arrBuff, lDataLength, eCheckMode)
    End Function

    Public Function UpdatePlayLinkBooking(ByVal szKey As String, ByVal sFileName As String, ByVal arrBuff() As Byte, ByVal lDataLength As Long) As PosLinkPlayLinkWebService.cUpdatePlayLinkBookingResult
        Return m_objService.UpdatePlayLinkBooking(szKey, sFileName, arrBuff, lDataLength)
    End Function

    ''' <summary>
    ''' Proxy subclass that carries the transport settings and captures traffic. Its writer,
    ''' response-text and service-point fields are overwritten on every call, so they describe only
    ''' the latest exchange.
    ''' </summary>
    Public Class cPosLinkPlayLinkService
        Inherits PosLinkPlayLinkWebService.PosLinkPlayLinkService

        Private m_bKeepAlive As Boolean
        Private m_iConnectionLimit As Integer
        Private m_bSendChunked As Boolean
        Private m_szAuthHeader As String
        ''' <summary>
        ''' Service point of the last HTTP request, kept so that KillConnections can shorten its
        ''' idle time later.
        ''' </summary>
        Private m_objSerivePoint As ServicePoint
        Private m_objXmlWriter As XmlWriterSpy

        Private m_sResponse As String
        ''' <summary>
        ''' Header strings given to each new message writer. They persist across calls until
        ''' ClearHeaders empties the list.
        ''' </summary>
        Private m_arrHeaders As ArrayList

        Public Sub ClearHeaders()
            m_arrHeaders.Clear()
        End Sub
        Public Sub AddHeader(szHeader As String)
            m_arrHeaders.Add(szHeader)
        End Sub

        Protected Overrides Function GetWriterForMessage(message As System.Web.Services.Protocols.SoapClientMessage, bufferSize As Integer) As System.Xml.XmlWriter
            ' A new wrapper is created for each message, replacing the one that GetRequestXml
            ' reads.
            m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))
            For Each s As String In m_arrHeaders
                m_objXmlWriter.AddHeader(s)
            Next
            Return m_objXmlWriter
        End Function
        ''' <summary>
        ''' A load failure is passed on to the caller, so no empty reader is returned in its place.
        ''' </summary>
        Protected Overrides Function GetReaderForMessage(message As SoapClientMessage, bufferSize As Integer) As XmlReader
            Dim objXmlReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
            Dim doc As New XmlDocument
            Try
                ' Loading pulls the whole response into memory so it can be both saved as text and
                ' rewritten before deserialization.
                doc.Load(objXmlReader)
            Catch ex As Exception
                m_sResponse = String.Empty
                Throw
            End Try

            ' The indented copy is taken from the full document, so GetResponseXml still shows the
            ' SOAP header that is removed below.
            Dim strWriter As StringWriter = New StringWriter()
            Dim xmlWriter As XmlTextWriter = New XmlTextWriter(strWriter)
            xmlWriter.Formatting = Formatting.Indented
            doc.WriteTo(xmlWriter)
            m_sResponse = strWriter.ToString()
            strWriter.Close()
            strWriter.Dispose()
            xmlWriter.Close()

            Dim sXml As String = doc.InnerXml.ToString
            If Not sXml Is Nothing AndAlso sXml.Length > 0 Then
                Dim sHeadEnd As String = "</s:Header>"
                ' Only the first literal <s:Header> and the first </s:Header> are matched, so a
                ' header with another prefix or with attributes stays in place. Example: for
                ' <s:Envelope><s:Header><a/></s:Header><s:Body/></s:Envelope>, start is 12 and end
                ' is 26. The length 14 plus 11 gives 25 characters removed, which leaves
                ' <s:Envelope><s:Body/></s:Envelope>.
                Dim iStartHeadPos As Int32 = sXml.IndexOf("<s:Header>")
                Dim iEndHeadPos As Int32 = sXml.IndexOf(sHeadEnd)
                Dim iLength As Int32 = iEndHeadPos - iStartHeadPos

                ' If either tag is missing, nothing is removed and the text passes through as
                ' loaded.
                If iStartHeadPos > -1 AndAlso iEndHeadPos > -1 Then
                    iLength += sHeadEnd.Length
                    sXml = sXml.Remove(iStartHeadPos, iLength)

                End If
            End If
            ' The returned reader parses the edited string, because the XmlDocument load has
            ' already consumed the base reader.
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
                ' Empty until the first request message has been serialized.
                If m_objXmlWriter Is Nothing Then
                    Return String.Empty
                Else
                    ' Un-escaping &gt; and &lt; makes this text differ from the bytes sent.
                    Dim sReturn As String = m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                    Return sReturn
                End If
            End Get
        End Property

        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
            Dim objWebRequest As System.Net.WebRequest = MyBase.GetWebRequest(uri)
            ' Settings are applied only to HTTP requests; any other request type is returned
            ' untouched.
            If Not objWebRequest Is Nothing AndAlso TypeOf objWebRequest Is HttpWebRequest Then
                DirectCast(objWebRequest, HttpWebRequest).KeepAlive = m_bKeepAlive
                DirectCast(objWebRequest, HttpWebRequest).SendChunked = m_bSendChunked
                If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                    Try
                        ' If the header cannot be added, the request is still sent without it.
                        DirectCast(objWebRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " + m_szAuthHeader)
                    Catch ex As Exception

                    End Try
                End If
                m_objSerivePoint = DirectCast(objWebRequest, HttpWebRequest).ServicePoint

                ' A limit of 0 or less leaves the service point's own limit untouched. The default
                ' set in New is 6.
                If ConnectionLimit > 0 AndAlso Not m_objSerivePoint Is Nothing Then
                    If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then m_objSerivePoint.ConnectionLimit = ConnectionLimit
                    ' When the pool is already full, this only yields the rest of the thread's
                    ' time slice once. It does not wait for a connection to free up.
                    If m_objSerivePoint.CurrentConnections = ConnectionLimit Then Threading.Thread.Sleep(0)
                End If
            End If
            Return objWebRequest

        End Function
        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
            Return MyBase.GetWebResponse(request)
        End Function
        Public Sub KillConnections()
            If Not m_objSerivePoint Is Nothing Then
                If m_objSerivePoint.CurrentConnections > 0 Then
                    ' MaxIdleTime is in milliseconds, so pooled connections that stay idle longer
                    ' than 100 ms are closed. The change is made only while the count is above
                    ' zero.
                    m_objSerivePoint.MaxIdleTime = 100
                End If
            End If
        End Sub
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
        ''' The wrapper class in this file does not expose this property, so through it the limit
        ''' stays at the constructor value of 6.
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
        ''' Keep-alive starts on and chunking off. The response text starts empty, so GetResponseXml
        ''' never returns Nothing.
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
