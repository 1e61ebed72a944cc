' Wraps a generated SOAP client for a connect service. The outer class builds the client in its
' constructor, passes configuration through guarded properties and forwards each service call with
' its arguments unchanged. The nested client overrides the writer hook to wrap the outgoing XML
' writer for later inspection, and the reader hook to keep a formatted copy of each response and
' strip its first s:Header element before deserialization. Its web request hook applies
' keep-alive, chunking, a Basic authorization header and a per-host connection limit, and each
' call replaces the captured request and response text, so only the latest exchange can be read
' back.
Imports System.Net
Imports System.IO
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml

Namespace SoapApis
Public Class cPosLinkConnectSoapRequests


    ''' <summary>
    ''' Set to Nothing only by Dispose; the accessors guard against that, but the service methods do
    ''' not.
    ''' </summary>
    Private m_objService As cPosLinkConnectService = Nothing

    Public Sub New()

        m_objService = New cPosLinkConnectService()
    End Sub
    Public Property Url() As String
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.Url
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As System.String)
            ' After Dispose, setting the URL has no effect.
            If Not (m_objService Is Nothing) Then
                m_objService.Url = value
            End If
        End Set

    End Property
    ''' <summary>
    ''' Exceptions from the client's Abort never reach the caller.
    ''' </summary>
    Public Sub Abort()
        If (m_objService IsNot Nothing) Then
            Try
                m_objService.Abort()
            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Has an effect only after at least one request has been made; the nested KillConnections
    ''' holds the conditions.
    ''' </summary>
    Public Sub KillConnections()
        If (m_objService IsNot Nothing) Then
            m_objService.KillConnections()
        End If

    End Sub
    Public Property UserAgent() As String
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.UserAgent
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As System.String)
            If (m_objService IsNot Nothing) Then
                Try
                    m_objService.UserAgent = value
                Catch ex As Exception

                End Try
            End If
        End Set

    End Property
    ''' <summary>
    ''' Sent as "Basic " followed by exactly this text; null or empty suppresses the Authorization
    ''' header.
    ''' </summary>
    Public Property AuthHeader() As String
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.AuthHeader
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As System.String)
            If (m_objService IsNot Nothing) Then
                Try
                    m_objService.AuthHeader = value
                Catch ex As Exception

                End Try
            End If
        End Set

    End Property
    ''' <summary>
    ''' A value the client refuses is dropped without error and the earlier timeout remains.
    ''' </summary>
    Public Property Timeout() As Int32
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.Timeout
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As System.Int32)
            If (m_objService IsNot Nothing) Then
                Try
                    m_objService.Timeout = value
                Catch ex As Exception

                End Try
            End If
        End Set

    End Property

    ''' <summary>
    ''' Takes effect when the next HttpWebRequest is built, not on one already sent.
    ''' </summary>
    Public Property SendChunked() As Boolean
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.SendChunked
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If (m_objService IsNot Nothing) Then
                m_objService.SendChunked = value
            End If
        End Set

    End Property
    ''' <summary>
    ''' True by default, from the nested constructor.
    ''' </summary>
    Public Property KeepAliveService() As Boolean
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.KeepAliveService
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If (m_objService IsNot Nothing) Then
                m_objService.KeepAliveService = value
            End If
        End Set
    End Property
    Public Property Proxy() As IWebProxy
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.Proxy
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As IWebProxy)
            ' Errors while setting the proxy are ignored, leaving the previous proxy in place.
            If (m_objService IsNot Nothing) Then
                Try
                    m_objService.Proxy = value
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property
    

    ''' <summary>
    ''' Empty until a message has been written.
    ''' </summary>
    Public ReadOnly Property GetRequestXml() As String
        Get

            If (m_objService IsNot Nothing) Then
                Return m_objService.GetRequestXml
            Else
                Return String.Empty
            End If
        End Get
    End Property
    ''' <summary>
    ''' Includes the SOAP header, unlike the XML given to deserialization; empty if the last
    ''' response could not be loaded.
    ''' </summary>
    Public ReadOnly Property GetResponseXml() As String
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.GetResponseXml
            Else
                Return String.Empty
            End If
        End Get
    End Property        

     

    ''' <summary>
    ''' A second call does nothing because the reference is cleared; after it the service methods
    ''' must not be called.
    ''' </summary>
    Public Sub Dispose()
        If (Not m_objService Is Nothing) Then
            m_objService.Dispose()
            m_objService = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Each service method is a direct pass-through, and faults or transport errors raised by the
    ''' client reach the caller unhandled.
    ''' </summary>
    Public Function Status(ByVal szCompanyCode As String, ByVal szSessionKey As String) As PosLinkConnectService.cStatusResult
        Return m_objService.Status(szCompanyCode, szSessionKey)
    End Function

    Public Function Status2(ByVal szCompanyCode As String, ByVal szSessionKey As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer) As PosLinkConnectService.cStatusResult
        Return m_objService.Status2(szCompanyCode, szSessionKey, szLocationCode, iTerminalNo, iPosLocation)
    End Function

    Public Function Init(ByVal szCompanyCode As String, ByVal szExistingSession As String, ByVal szLocation As String, ByVal iTerminalNo As Integer) As PosLinkConnectService.cInitResult
        Return m_objService.Init(szCompanyCode, szExistingSession, szLocation, iTerminalNo)
    End Function

    ''' <summary>
    ''' iTimeOutSeconds is passed to the service as given; the client's Timeout property is separate
    ''' and is not adjusted here.
    ''' </summary>
    Public Function LongPollRequest(ByVal szCompanyCode As String, ByVal szLocationCode As String, ByVal iTerminalNo As Integer, ByVal iPosLocation As Integer, ByVal iTimeOutSeconds As Integer, ByVal szUserName As String, ByVal szPassword As String) As PosLinkConnectService.cLongPollRequestResult
        Return m_objService.LongPollRequest(szCompanyCode, szLocationCode, iTerminalNo, iPosLocation, iTimeOutSeconds, szUserName, szPassword)
    End Function

    Public Function LongPollResponse(ByVal objPollInfo As PosLinkConnectService.cPollInfo) As PosLinkConnectService.cLongPollRequestResult
        Return m_objService.LongPollResponse(objPollInfo)
    End Function

    ''' <summary>
    ''' Nested client derived from the generated one, overriding the SOAP writer, reader and web
    ''' request hooks.
    ''' </summary>
    Public Class cPosLinkConnectService
        Inherits PosLinkConnectService.PosLinkService

        Private m_bKeepAlive As Boolean
        ''' <summary>
        ''' Cap applied to the service point in GetWebRequest; zero or less skips the limit
        ''' handling.
        ''' </summary>
        Private m_iConnectionLimit As Int32 = 6
        Private m_bSendChunked As Boolean
        Private m_szAuthHeader As String = String.Empty
        ''' <summary>
        ''' Kept from the last request so KillConnections can reach it later.
        ''' </summary>
        Private m_objSerivePoint As System.Net.ServicePoint
        Private m_objXmlWriter As XmlWriterSpy
        Private m_sResponse As String = String.Empty

        ''' <summary>
        ''' Header strings replayed into every request writer until ClearHeaders empties the list.
        ''' </summary>
        Private m_arrHeaders As New ArrayList

        Public Sub ClearHeaders()
            m_arrHeaders.Clear()
        End Sub
        Public Sub AddHeader(ByVal szHeader As String)
            m_arrHeaders.Add(szHeader)
        End Sub
        ''' <summary>
        ''' Builds a new wrapper for every message, replacing the previous one, and passes it each
        ''' stored header string in insertion order.
        ''' </summary>
        Protected Overrides Function GetWriterForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter


            m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

            For Each szHeader As String In m_arrHeaders

                m_objXmlWriter.AddHeader(szHeader)

            Next

            Return m_objXmlWriter


        End Function

        Protected Overrides Function GetReaderForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlReader
            Dim objReader As XmlReader
            objReader = MyBase.GetReaderForMessage(message, bufferSize)
            Dim objDoc As New XmlDocument

            Try
                ' A failed load is passed on to the caller with its original error.
                objDoc.Load(objReader)
            Catch ex As Exception
                ' Clearing before the rethrow stops stale response text from outliving a failed
                ' call.
                m_sResponse = String.Empty
                Throw
            End Try


            Dim objWriter As New StringWriter
            Dim objXmlTextWriter As New XmlTextWriter(objWriter)
            objXmlTextWriter.Formatting = System.Xml.Formatting.Indented
            objDoc.WriteTo(objXmlTextWriter)

            m_sResponse = objWriter.ToString

            objWriter.Close()
            objWriter.Dispose()

            objXmlTextWriter.Close()

            ' The compact form is what goes back to the pipeline; the indented copy above is only
            ' for display.
            Dim sXML As String = objDoc.InnerXml.ToString

            If (sXML IsNot Nothing AndAlso sXML.Length > 0) Then

                Dim szEndTag As String = "</s:Header>"

                ' Literal text match: only the first header written as "<s:Header>" is found.
                Dim iHaederIndex As Integer = sXML.IndexOf("<s:Header>")
                Dim iMatchIndex As Integer = sXML.IndexOf(szEndTag)

                ' Example: start at 120 and end tag at 300 give 180, plus 11 for "</s:Header>", so
                ' 191 characters from index 120 through 310 are cut.
                Dim iRemoveCount As Integer = iMatchIndex - iHaederIndex

                ' Without both tags the XML is left untouched.
                If (iHaederIndex > -1 AndAlso iMatchIndex > -1) Then
                    iRemoveCount = iRemoveCount + szEndTag.Length

                    sXML = sXML.Remove(iHaederIndex, iRemoveCount)

                End If

            End If


            Return XmlReader.Create(New StringReader(sXML))

        End Function


        Public ReadOnly Property GetResponseXml() As String
            Get
                If (m_sResponse Is Nothing) Then
                    Return String.Empty
                Else
                    Return m_sResponse
                End If
            End Get
        End Property

        Public ReadOnly Property GetRequestXml() As String
            Get
                If (m_objXmlWriter Is Nothing) Then
                    Return String.Empty
                Else
                    ' Escaped angle brackets are restored for readability, for example "&gt;"
                    ' becomes ">"; no other entity is changed.
                    Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End If
            End Get
        End Property

        ''' <summary>
        ''' Runs for every request; only an HttpWebRequest receives the settings.
        ''' </summary>
        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest

            Dim objWebRequest As WebRequest = MyBase.GetWebRequest(uri)


            If (objWebRequest IsNot Nothing AndAlso TypeOf objWebRequest Is System.Net.HttpWebRequest) Then


                Dim objHttpWebRequest As HttpWebRequest = objWebRequest

                objHttpWebRequest.KeepAlive = m_bKeepAlive
                objHttpWebRequest.SendChunked = m_bSendChunked

                If (Not String.IsNullOrEmpty(m_szAuthHeader)) Then


                    Try

                        ' A failure here is ignored and the request is sent without authorization.
                        objHttpWebRequest.Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                    Catch ex As Exception

                    End Try

                End If


                ' A service point is shared per host, so its connection limit is shared with every
                ' other client of that host.
                m_objSerivePoint = objHttpWebRequest.ServicePoint
                If (Me.ConnectionLimit > 0 AndAlso m_objSerivePoint IsNot Nothing) Then

                    If (m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit) Then
                        m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
                    End If

                    ' Yields the time slice once and carries on; there is no waiting for a free
                    ' connection.
                    If (m_objSerivePoint.CurrentConnections = ConnectionLimit) Then
                        System.Threading.Thread.Sleep(0)
                    End If

                End If



            End If
            Return objWebRequest
        End Function
        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse

            Dim objResponse As System.Net.WebResponse = MyBase.GetWebResponse(request)


            Return objResponse

        End Function
        ''' <summary>
        ''' Does nothing before the first request or when no connections are open; otherwise idle
        ''' connections close after a short idle period instead of immediately.
        ''' </summary>
        Public Sub KillConnections()

            If (m_objSerivePoint IsNot Nothing) Then
                If (m_objSerivePoint.CurrentConnections > 0) Then
                    m_objSerivePoint.MaxIdleTime = 100 'ms idle time before close the connection 
                End If
            End If

        End Sub
        ''' <summary>
        ''' Only forwards to the base class.
        ''' </summary>
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Public Property ConnectionLimit() As Int32
            Get
                Return m_iConnectionLimit
            End Get
            Set(ByVal value As Int32)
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
            Set(ByVal value As System.String)
                m_szAuthHeader = value
            End Set
        End Property

        ''' <summary>
        ''' Keep-alive starts on, while chunking and authorization start off until set through the
        ''' properties.
        ''' </summary>
        Public Sub New()
            'here we make sure that keepalive is set.
            m_bKeepAlive = True
        End Sub


    End Class

End Class
End Namespace
