' Wraps a SOAP client for an epos service that checks room occupants and adds room charges.
' cKXEposSoapRequests owns one nested cKXEposService, forwards connection settings to it and
' returns the proxy's result types unchanged. The nested service sets keep-alive, chunking, a
' Basic Authorization header and a connection limit on each HTTP request, and captures the
' outgoing envelope through an XmlWriterSpy. It also keeps an indented copy of each reply and
' strips its s:Header before the base client reads the body. Captured XML belongs to the most
' recent call only.
Imports System
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.IO
Imports System.Net
Imports System.Threading
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports SoapApis.KXEpos

Namespace SoapApis
    ''' <summary>
    ''' A class that encapsulates all the soap communication with the KX epos site
    ''' </summary>
    ''' <remarks></remarks>
    Public Class cKXEposSoapRequests
        ''' <summary>
        ''' Created in the constructor and cleared only by Dispose; the property, Abort and
        ''' KillConnections wrappers check it and fall back to defaults once it is Nothing.
        ''' </summary>
        Private m_objService As cKXEposService = Nothing

        Public Sub New()
            m_objService = New cKXEposService()
        End Sub

        Public Property Url() As String
            Get
                If m_objService IsNot Nothing Then Return m_objService.Url
                Return String.Empty
            End Get
            Set(ByVal value As String)
                If m_objService IsNot Nothing Then m_objService.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Exceptions from the service's Abort are discarded, so cancelling never raises to the
        ''' caller.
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
        ''' Only shortens idle time on the service point recorded by the last request; it has no
        ''' effect before any request is made.
        ''' </summary>
        Public Sub KillConnections()
            If m_objService IsNot Nothing Then m_objService.KillConnections()
        End Sub

        Public Property UserAgent() As String
            Get
                If m_objService IsNot Nothing Then Return m_objService.UserAgent
                Return String.Empty
            End Get
            Set(ByVal value As String)
                If m_objService IsNot Nothing Then

                    Try
                        m_objService.UserAgent = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property


        ''' <summary>
        ''' Read when each request is built, so set it before the call it should authenticate; a
        ''' value the service rejects is dropped silently.
        ''' </summary>
        Public Property AuthHeader() As String
            Get
                If m_objService IsNot Nothing Then Return m_objService.AuthHeader
                Return String.Empty
            End Get
            Set(ByVal value As String)
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.AuthHeader = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Forwards to the base client's timeout; after Dispose the getter reports 0.
        ''' </summary>
        Public Property Timeout() As Integer
            Get
                If m_objService IsNot Nothing Then Return m_objService.Timeout
                Return 0
            End Get
            Set(ByVal value As Integer)
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.Timeout = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Takes effect on the next request built, not on one already in flight.
        ''' </summary>
        Public Property SendChunked() As Boolean
            Get
                If m_objService IsNot Nothing Then Return m_objService.SendChunked
                Return False
            End Get
            Set(ByVal value As Boolean)
                If m_objService IsNot Nothing Then m_objService.SendChunked = value
            End Set
        End Property

        ''' <summary>
        ''' True by default because the nested service constructor sets it.
        ''' </summary>
        Public Property KeepAliveService() As Boolean
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.KeepAliveService
                End If
                Return False
            End Get
            Set(ByVal value As Boolean)
                If m_objService IsNot Nothing Then
                    m_objService.KeepAliveService = value
                End If
            End Set
        End Property

        Public Property Proxy() As IWebProxy
            Get
                If m_objService IsNot Nothing Then Return m_objService.Proxy
                Return Nothing
            End Get
            Set(ByVal value As IWebProxy)
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.Proxy = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' The envelope captured for the most recent outgoing message, with &amp;gt; and &amp;lt;
        ''' turned back into angle brackets.
        ''' </summary>
        Public ReadOnly Property GetRequestXml() As String
            Get
                If m_objService IsNot Nothing Then Return m_objService.GetRequestXml
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' Indented copy of the last reply, or empty if that reply could not be loaded as XML.
        ''' </summary>
        Public ReadOnly Property GetResponseXml() As String
            Get
                If m_objService IsNot Nothing Then Return m_objService.GetResponseXml
                Return String.Empty
            End Get
        End Property


        ''' <summary>
        ''' Clearing the field makes repeat calls do nothing and sends later property reads to their
        ''' defaults.
        ''' </summary>
        Public Sub Dispose()
            If m_objService IsNot Nothing Then
                m_objService.Dispose()
                m_objService = Nothing
            End If
        End Sub

        ''' <summary>
        ''' Passes the arguments straight through and returns the proxy's object as it is;
        ''' exceptions from the call reach the caller unchanged.
        ''' </summary>
        Public Function CheckRoomOccupant(roomnumber As String, siteid As Integer, areaid As Integer) As KxEpos.BedroomOccupants
            Return m_objService.CheckRoomOccupant(roomnumber, siteid, areaid)
        End Function

        ''' <summary>
        ''' The amount (a Double) and the date are sent as given, with no rounding or time zone
        ''' conversion here.
        ''' </summary>
        Public Function AddRoomCharge(ByVal personid As Integer, ByVal eventmoduleid As Integer, ByVal chargeid As String, ByVal chargedescription As String, ByVal chargeamount As Double, ByVal chargedate As DateTime) As KxEpos.KxResult
            Return m_objService.AddRoomCharge(personid, eventmoduleid, chargeid, chargedescription, chargeamount, chargedate)
        End Function
        ''' <summary>
        ''' Generated client subclass that shapes each HTTP request and taps message reading and
        ''' writing; it keeps state from its last call, so concurrent calls on one instance
        ''' overwrite each other's captured XML.
        ''' </summary>
        Public Class cKXEposService
            Inherits KxEpos.KxEPOS

            Private m_bKeepAlive As Boolean
            ''' <summary>
            ''' Default of 6; zero or a negative value leaves the service point's own limit
            ''' untouched.
            ''' </summary>
            Private m_iConnectionLimit As Integer = 6
            Private m_bSendChunked As Boolean
            Private m_szAuthHeader As String = String.Empty
            ''' <summary>
            ''' Replaced on every GetWebRequest; KillConnections acts on whichever one was stored
            ''' last.
            ''' </summary>
            Private m_objSerivePoint As ServicePoint

            Private m_objXmlWriter As XmlWriterSpy
            Private m_sResponse As String = String.Empty
            ''' <summary>
            ''' Header fragments added to every outgoing message until ClearHeaders is called.
            ''' </summary>
            Private m_arrHeaders As New ArrayList

            Public Sub ClearHeaders()
                m_arrHeaders.Clear()
            End Sub

            Public Sub AddHeader(ByVal szHeader As String)
                m_arrHeaders.Add(szHeader)
            End Sub

            ''' <summary>
            ''' A new XmlWriterSpy is made over the base writer for each message and given all
            ''' stored headers; keeping it lets GetRequestXml read it afterwards.
            ''' </summary>
            Protected Overrides Function GetWriterForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter

                m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

                For Each szHeader As String In m_arrHeaders
                    m_objXmlWriter.AddHeader(szHeader)
                Next

                Return m_objXmlWriter
            End Function

            Protected Overrides Function GetReaderForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlReader
                Dim objReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)

                ' Loading consumes the base reader, so the body is handed on through a new reader
                ' over the buffered text. If loading fails, the parse error is passed on to the
                ' caller.
                Dim objXmlDoc As New XmlDocument()
                Try
                    objXmlDoc.Load(objReader)
                Catch ex As Exception
                    m_sResponse = String.Empty
                    Throw
                End Try

                ' The indented text serves GetResponseXml only; the reader returned is built from
                ' the unformatted InnerXml.
                Dim objStringWriter As New StringWriter()

                Dim objXmlTextWriter As New XmlTextWriter(objStringWriter)

                objXmlTextWriter.Formatting = Formatting.Indented
                objXmlDoc.WriteTo(objXmlTextWriter)
                m_sResponse = objStringWriter.ToString

                objStringWriter.Close()
                objStringWriter.Dispose()

                objXmlTextWriter.Close()

                Dim sInnderXml As String = objXmlDoc.InnerXml.ToString

                If sInnderXml IsNot Nothing AndAlso sInnderXml.Length > 0 Then

                    ' Matching is on literal text with the s prefix. For
                    ' "<s:Envelope><s:Header>…</s:Header><s:Body>…", iLen becomes iEnd minus
                    ' iStart plus 11, and Remove leaves "<s:Envelope><s:Body>…". Without a match
                    ' the text is unchanged.
                    Dim szClosingtSOAPheaderTag As String = "</s:Header>"
                    Dim iStart As Integer = sInnderXml.IndexOf("<s:Header>")
                    Dim iEnd As Integer = sInnderXml.IndexOf(szClosingtSOAPheaderTag)
                    Dim iLen As Integer = iEnd - iStart
                    If iStart > -1 AndAlso iEnd > -1 Then
                        iLen += szClosingtSOAPheaderTag.Length
                        sInnderXml = sInnderXml.Remove(iStart, iLen)
                    End If

                End If

                ' The base client deserializes the body from this reader over the edited text.
                Dim objReader2 As XmlReader = XmlReader.Create(New StringReader(sInnderXml))

                Return objReader2

            End Function

            Public ReadOnly Property GetResponseXml() As String
                Get
                    If m_sResponse Is Nothing Then Return String.Empty
                    Return m_sResponse
                End Get
            End Property

            Public ReadOnly Property GetRequestXml() As String
                Get
                    If m_objXmlWriter Is Nothing Then Return String.Empty
                    Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End Get

            End Property

            ''' <summary>
            ''' Runs once per call before sending; only an HttpWebRequest gets the keep-alive,
            ''' chunking, auth and connection-limit settings.
            ''' </summary>
            Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
                Dim objWebRequest As WebRequest = MyBase.GetWebRequest(uri)

                If objWebRequest IsNot Nothing AndAlso TypeOf objWebRequest Is HttpWebRequest Then
                    DirectCast(objWebRequest, HttpWebRequest).KeepAlive = m_bKeepAlive
                    DirectCast(objWebRequest, HttpWebRequest).SendChunked = m_bSendChunked
                    ' The value goes after "Basic " exactly as given, so it must already be the
                    ' encoded credentials. An empty value or Nothing sends no Authorization header.
                    If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                        Try
                            DirectCast(objWebRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                        Catch ex As Exception

                        End Try
                    End If

                    ' The service point is shared by all requests to the same host and scheme, so
                    ' the limit set here applies to every client of that endpoint.
                    m_objSerivePoint = DirectCast(objWebRequest, HttpWebRequest).ServicePoint
                    If ConnectionLimit > 0 AndAlso m_objSerivePoint IsNot Nothing Then
                        If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then
                            m_objSerivePoint.ConnectionLimit = ConnectionLimit
                        End If

                        ' At the limit the thread yields its time slice once and carries on; it
                        ' does not wait for a free connection.
                        If m_objSerivePoint.CurrentConnections = ConnectionLimit Then
                            Thread.Sleep(0)
                        End If

                    End If

                End If
                Return objWebRequest

            End Function

            ''' <summary>
            ''' Passes the base response through unchanged.
            ''' </summary>
            Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
                Dim objWebResponse As WebResponse = MyBase.GetWebResponse(request)
                Return objWebResponse
            End Function

            Public Sub KillConnections()

                ' 100 ms of idle time lets pooled connections close soon after going idle; active
                ' connections are untouched.
                If m_objSerivePoint IsNot Nothing AndAlso m_objSerivePoint.CurrentConnections > 0 Then
                    m_objSerivePoint.MaxIdleTime = 100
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
            ''' Keep-alive starts on, while chunking is off and the auth header empty until set.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                m_bKeepAlive = True
            End Sub


        End Class

    End Class

End Namespace
