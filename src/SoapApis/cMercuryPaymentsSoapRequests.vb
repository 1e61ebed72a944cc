' Wraps a SOAP client so a caller can make one CreditTransaction call and then read back the exact
' request and response XML. The outer class owns one nested service instance, created in its
' constructor and released by Dispose, and forwards every property to it. Once that instance is
' released, the outer properties fall back to an empty, zero or False default. The nested class
' hooks three steps of each call: GetWebRequest applies keep-alive, chunking, Basic authorization
' and a per-host connection limit; GetWriterForMessage wraps the outgoing writer to capture the
' request and inject queued headers; GetReaderForMessage buffers the response, keeps an indented
' copy and gives the proxy a reader with the SOAP header removed.
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Net
Imports System.IO

Namespace SoapApis
    Public Class cMercuryPaymentsSoapRequests

        ''' <summary>
        ''' Becomes Nothing only through Dispose; the Nothing checks in the members below make the
        ''' wrapper return defaults afterwards instead of throwing.
        ''' </summary>
        Private m_objService As cMercuryPaymentsService = Nothing

        Public Sub New()
            m_objService = New cMercuryPaymentsService
        End Sub

        ' Properties
        Public Property Url() As String
            Get
                If (Not m_objService Is Nothing) Then
                    Return m_objService.Url
                Else
                    Return String.Empty
                End If
            End Get

            Set(ByVal value As String)
                If (Not m_objService Is Nothing) Then
                    m_objService.Url = value
                End If
            End Set

        End Property

        ''' <summary>
        ''' Cancels the call in progress on the service; any exception raised by the abort is
        ''' swallowed, so the caller gets no signal if it failed.
        ''' </summary>
        Public Sub Abort()
            If (Not m_objService Is Nothing) Then
                Try
                    m_objService.Abort()
                Catch ex As Exception

                End Try
            End If
        End Sub

        ''' <summary>
        ''' Does not close anything itself: it shortens the idle timeout of the service point used
        ''' by the latest request (see the nested KillConnections).
        ''' </summary>
        Public Sub KillConnections()
            If (Not m_objService Is Nothing) Then
                m_objService.KillConnections()
            End If
        End Sub

        Public Property UserAgent() As String

            Get
                If (Not m_objService Is Nothing) Then
                    Return m_objService.UserAgent
                Else
                    Return String.Empty
                End If
            End Get

            Set(ByVal value As String)

                If (Not m_objService Is Nothing) Then
                    Try
                        m_objService.UserAgent = value
                    Catch ex As Exception

                    End Try
                End If

            End Set

        End Property

        Public Property AuthHeader() As String

            Get
                If (Not m_objService Is Nothing) Then
                    Return m_objService.AuthHeader
                Else
                    Return String.Empty
                End If
            End Get

            Set(ByVal value As String)
                If (Not m_objService Is Nothing) Then
                    Try
                        m_objService.AuthHeader = value
                    Catch ex As Exception

                    End Try
                End If
            End Set

        End Property

        ''' <summary>
        ''' Forwards to the base client's Timeout, in milliseconds; reads 0 after Dispose, and a
        ''' setter exception is swallowed, which keeps the previous value.
        ''' </summary>
        Public Property Timeout() As Integer

            Get
                If (Not m_objService Is Nothing) Then
                    Return m_objService.Timeout
                Else
                    Return 0
                End If
            End Get

            Set(ByVal value As Integer)
                If (Not m_objService Is Nothing) Then
                    Try
                        m_objService.Timeout = value
                    Catch ex As Exception

                    End Try
                End If
            End Set

        End Property

        ''' <summary>
        ''' Stored on the nested service and applied only when the next HttpWebRequest is built, so
        ''' a change never affects a request already sent.
        ''' </summary>
        Public Property SendChunked() As Boolean

            Get
                If (Not m_objService Is Nothing) Then
                    Return m_objService.SendChunked
                Else
                    Return False
                End If
            End Get

            Set(ByVal value As Boolean)
                If (Not m_objService Is Nothing) Then
                    m_objService.SendChunked = value
                End If
            End Set

        End Property

        Public Property KeepAliveService() As Boolean

            Get
                If (Not m_objService Is Nothing) Then
                    Return m_objService.KeepAliveService
                Else
                    Return False
                End If
            End Get

            Set(ByVal value As Boolean)
                If (Not m_objService Is Nothing) Then
                    m_objService.KeepAliveService = value
                End If
            End Set

        End Property

        Public Property Proxy() As Net.IWebProxy

            Get
                If (Not m_objService Is Nothing) Then
                    Return m_objService.Proxy
                Else
                    Return Nothing
                End If
            End Get

            Set(ByVal value As Net.IWebProxy)
                If (Not m_objService Is Nothing) Then
                    Try
                        m_objService.Proxy = value
                    Catch ex As Exception

                    End Try
                End If
            End Set

        End Property

        ''' <summary>
        ''' Text captured for the most recent outgoing message, with &amp;lt; and &amp;gt; turned
        ''' back into angle brackets; empty before the first call.
        ''' </summary>
        Public ReadOnly Property GetRequestXml() As String
            Get
                If (Not m_objService Is Nothing) Then
                    Return m_objService.GetRequestXml()
                Else
                    Return String.Empty
                End If

            End Get
        End Property

        ''' <summary>
        ''' Indented copy of the most recent response; empty before the first response and after a
        ''' response that failed to load, but it keeps the previous call's text if a later request
        ''' fails before any response arrives.
        ''' </summary>
        Public ReadOnly Property GetResponseXml() As String
            Get
                If (Not m_objService Is Nothing) Then
                    Return m_objService.GetResponseXml()
                Else
                    Return String.Empty
                End If

            End Get
        End Property

        ''' <summary>
        ''' Releases the service and drops the reference, so later property reads return their
        ''' defaults; a second call does nothing because of the Nothing check.
        ''' </summary>
        Public Sub Dispose()
            If (Not m_objService Is Nothing) Then
                m_objService.Dispose()
                m_objService = Nothing
            End If
        End Sub

        ' Methods
        Public Function CreditTransaction(ByVal tran As String, ByVal pw As String) As String
            ' Unlike the properties, this has no Nothing check, so calling it after Dispose throws
            ' NullReferenceException; each call replaces both the request and response captures.
            Return m_objService.CreditTransaction(tran, pw)
        End Function

        ''' <summary>
        ''' Subclass that overrides the client's request, writer and reader hooks; its fields hold
        ''' settings applied to every request plus the captures of the last exchange.
        ''' </summary>
        Public Class cMercuryPaymentsService
            Inherits Global.SoapApis.MercuryPaymentsService.ws

            Private m_bKeepAlive As Boolean
            ''' <summary>
            ''' Applied to the ServicePoint of each request's host; a value of 0 or less skips all
            ''' connection-limit handling in GetWebRequest.
            ''' </summary>
            Private m_iConnectionLimit As Integer = 6
            Private m_bSendChunked As Boolean
            Private m_szAuthHeader As String = String.Empty
            ''' <summary>
            ''' Overwritten on every request, so it always refers to the latest request's service
            ''' point; KillConnections acts on it and does nothing before the first request.
            ''' </summary>
            Private m_objSerivePoint As ServicePoint
            Private m_objXmlWriter As XmlWriterSpy
            Private m_sResponse As String = String.Empty

            ''' <summary>
            ''' Queued headers persist across calls until ClearHeaders, and every outgoing message
            ''' receives all of them in the order they were added.
            ''' </summary>
            Private m_arrHeaders As New ArrayList
            Public Sub ClearHeaders()
                m_arrHeaders.Clear()
            End Sub
            Public Sub AddHeader(ByVal szHeader As String)
                m_arrHeaders.Add(szHeader)
            End Sub

            Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter
                ' A new spy is created per message, so GetRequestXml reflects only the message
                ' written last.
                m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

                For Each szHeader As String In m_arrHeaders
                    m_objXmlWriter.AddHeader(szHeader)
                Next

                Return m_objXmlWriter
            End Function

            ''' <summary>
            ''' Loading the full response first lets it be captured before deserialization. A load
            ''' error clears the capture and is thrown on to the caller.
            ''' </summary>
            Protected Overrides Function GetReaderForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlReader
                Dim objXmlReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)

                Dim objXmlDoc As New XmlDocument
                Try
                    objXmlDoc.Load(objXmlReader)
                Catch ex As Exception
                    m_sResponse = String.Empty
                    Throw
                End Try

                ' The indented copy is what GetResponseXml returns, so its whitespace can differ
                ' from the bytes received, and it still contains the SOAP header.
                Dim objStringWriter As New StringWriter
                Dim objXmlWriter As New XmlTextWriter(objStringWriter)
                objXmlWriter.Formatting = Formatting.Indented
                objXmlDoc.WriteTo(objXmlWriter)
                m_sResponse = objStringWriter.ToString
                objStringWriter.Close()
                objStringWriter.Dispose()
                objXmlWriter.Close()

                ' Cuts the first <s:Header>…</s:Header> span out of the text given to the proxy.
                ' Example: opening tag at index 40 and closing tag at 120 gives iTotal = 80 + 11 =
                ' 91, so Remove drops indexes 40 through 130. Only the literal s: prefix is
                ' matched, so a header with another prefix, or one written as <s:Header/>, is left
                ' in place.
                Dim szXml As String = objXmlDoc.InnerXml.ToString
                If (Not szXml Is Nothing AndAlso szXml.Length > 0) Then
                    Dim szRemove As String = "</s:Header>"
                    Dim iStart As Integer = szXml.IndexOf("<s:Header>")
                    Dim iEnd As Integer = szXml.IndexOf(szRemove)
                    Dim iTotal As Integer = iEnd - iStart

                    If (iStart > -1 AndAlso iEnd > -1) Then
                        iTotal = iTotal + szRemove.Length
                        szXml = szXml.Remove(iStart, iTotal)
                    End If

                End If

                ' The proxy reads this rebuilt string rather than the network stream, which Load
                ' has already consumed.
                Return System.Xml.XmlReader.Create(New StringReader(szXml))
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
                        Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                    End If
                End Get
            End Property

            Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest

                Dim oRequest As WebRequest = MyBase.GetWebRequest(uri)

                ' Settings are applied only to HTTP requests; any other WebRequest type is
                ' returned untouched.
                If (Not oRequest Is Nothing AndAlso TypeOf (oRequest) Is HttpWebRequest) Then
                    CType(oRequest, HttpWebRequest).KeepAlive = m_bKeepAlive
                    CType(oRequest, HttpWebRequest).SendChunked = m_bSendChunked

                    If (Not String.IsNullOrEmpty(m_szAuthHeader)) Then
                        Try
                            ' The stored value is appended after "Basic " as-is, so it must
                            ' already be the complete credential token; if Add throws, the request
                            ' is sent without the header.
                            CType(oRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                        Catch ex As Exception

                        End Try
                    End If

                    ' ServicePoint objects are shared by all requests to the same host, so
                    ' changing ConnectionLimit here also affects other clients that call that
                    ' endpoint.
                    m_objSerivePoint = CType(oRequest, HttpWebRequest).ServicePoint
                    If (Me.ConnectionLimit > 0 AndAlso Not m_objSerivePoint Is Nothing) Then
                        If (m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit) Then
                            m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
                        End If
                        ' With the default limit of 6, this yields only when exactly 6 connections
                        ' are open, and then gives up only the rest of the thread's time slice; it
                        ' does not wait for a connection to free up.
                        If (m_objSerivePoint.CurrentConnections = Me.ConnectionLimit) Then
                            System.Threading.Thread.Sleep(0)
                        End If
                    End If

                End If

                Return oRequest

            End Function

            Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
                Return MyBase.GetWebResponse(request)
            End Function

            ''' <summary>
            ''' Sets the idle timeout to 100 ms so that pooled connections close soon after going
            ''' idle; nothing changes when no connections are currently open.
            ''' </summary>
            Public Sub KillConnections()
                If (Not m_objSerivePoint Is Nothing) Then
                    If (m_objSerivePoint.CurrentConnections > 0) Then
                        m_objSerivePoint.MaxIdleTime = 100
                    End If
                End If
            End Sub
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

            ' constructor
            Public Sub New()
                MyBase.New()
                ' Keep-alive starts on, SendChunked starts off, and no Authorization header is
                ' sent until AuthHeader is given a non-empty value.
                m_bKeepAlive = True
            End Sub

        End Class

    End Class
End Namespace
