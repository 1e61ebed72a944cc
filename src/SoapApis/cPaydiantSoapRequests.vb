' Exposes four gateway operations through a facade that owns one nested service object and
' forwards connection settings, credentials and calls to it. The nested class extends the
' generated gateway proxy and hooks each stage of a call. GetWebRequest tunes the HTTP request and
' its ServicePoint, and GetWriterForMessage wraps the outgoing writer in an XmlWriterSpy.
' GetReaderForMessage buffers the reply, keeps an indented copy and passes on a version with the
' first s:Header element removed. State shared between these hooks lives in instance fields, so
' each call overwrites the captured request and response texts, and properties must be set before
' an operation runs because they are read only when the request is built.
Imports System.Xml
Imports System.IO
Imports System.Web.Services.Protocols
Imports System.Xml.XPath
Namespace SoapApis
Public Class cPaydiantSoapRequests

    ''' <summary>
    ''' Created once in the constructor and set to Nothing by Dispose. Every property checks it and
    ''' falls back to a default (empty string, 0, False or Nothing) once it is gone.
    ''' </summary>
    Private m_objService As cPaydiantService = Nothing

    Public Sub New()
        MyBase.New()

        m_objService = New cPaydiantService()

    End Sub

    ''' <summary>
    ''' The setter has no exception handler, so an error from the base Url setter reaches the
    ''' caller, unlike the guarded setters below.
    ''' </summary>
    Public Property Url() As String
        Get
            If ((Not (m_objService) Is Nothing)) Then
                Return m_objService.Url
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As String)
            If ((Not (m_objService) Is Nothing)) Then
                m_objService.Url = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exceptions from the base Abort are caught and dropped here, so this method never throws.
    ''' </summary>
    Public Sub Abort()
        If ((Not (m_objService) Is Nothing)) Then
            Try
                m_objService.Abort()

            Catch e As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only has an effect once a request has been built, because the ServicePoint it works on is
    ''' captured in GetWebRequest.
    ''' </summary>
    Public Sub KillConnections()
        If ((Not (m_objService) Is Nothing)) Then

            m_objService.KillConnections()

        End If
    End Sub

    ''' <summary>
    ''' A failing assignment is swallowed, leaving the earlier user agent in effect without any sign
    ''' to the caller.
    ''' </summary>
    Public Property UserAgent() As String
        Get
            If ((Not (m_objService) Is Nothing)) Then
                Return m_objService.UserAgent
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As String)
            If ((Not (m_objService) Is Nothing)) Then
                Try
                    m_objService.UserAgent = value

                Catch e As Exception

                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' The value is kept on the service and used when the next request is built, not sent
    ''' immediately.
    ''' </summary>
    Public Property AuthHeader() As String
        Get
            If ((Not (m_objService) Is Nothing)) Then
                Return m_objService.AuthHeader
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As String)
            If ((Not (m_objService) Is Nothing)) Then
                Try
                    m_objService.AuthHeader = value

                Catch e As Exception

                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads 0 after Dispose. Any exception from the base setter is swallowed, so the earlier
    ''' timeout remains.
    ''' </summary>
    Public Property Timeout() As Integer
        Get
            If ((Not (m_objService) Is Nothing)) Then
                Return m_objService.Timeout
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Integer)
            If ((Not (m_objService) Is Nothing)) Then
                Try
                    m_objService.Timeout = value

                Catch e As Exception

                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Off by default and copied onto HttpWebRequest.SendChunked for each request, so changing it
    ''' between operations affects only later calls.
    ''' </summary>
    Public Property SendChunked() As Boolean
        Get
            If ((Not (m_objService) Is Nothing)) Then
                Return m_objService.SendChunked
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If ((Not (m_objService) Is Nothing)) Then
                m_objService.SendChunked = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Starts as True from the service constructor. Setting False makes each request ask for its
    ''' connection to be closed afterwards.
    ''' </summary>
    Public Property KeepAliveService() As Boolean
        Get
            If ((Not (m_objService) Is Nothing)) Then
                Return m_objService.KeepAliveService
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If ((Not (m_objService) Is Nothing)) Then
                m_objService.KeepAliveService = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Any exception while assigning is caught and ignored, so the previous proxy stays in effect.
    ''' </summary>
    Public Property Proxy() As System.Net.IWebProxy
        Get
            If ((Not (m_objService) Is Nothing)) Then
                Return m_objService.Proxy
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Net.IWebProxy)
            If ((Not (m_objService) Is Nothing)) Then
                Try
                    m_objService.Proxy = value

                Catch e As Exception

                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Empty until the first message has been written, then reflects only the most recent request.
    ''' </summary>
    Public ReadOnly Property GetRequestXml() As String
        Get
            If ((Not (m_objService) Is Nothing)) Then
                Return m_objService.GetRequestXml
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' Empty before the first reply and after a reply that failed to parse. Otherwise it holds the
    ''' indented reply including its header.
    ''' </summary>
    Public ReadOnly Property GetResponseXml() As String
        Get
            If ((Not (m_objService) Is Nothing)) Then
                Return m_objService.GetResponseXml
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' Clearing the field makes a repeat call harmless and turns every guarded member into a
    ''' default-returning no-op.
    ''' </summary>
    Public Sub Dispose()
        If ((Not (m_objService) Is Nothing)) Then
            m_objService.Dispose()
            m_objService = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Each operation forwards its request object unchanged and returns the typed response.
    ''' Afterwards the captured request and response texts describe this call alone.
    ''' </summary>
    Public Function cancelTransaction(ByVal cancelTransactionRequest As PaydiantWebService.cancelTransactionRequest) As PaydiantWebService.cancelTransactionResponse

        Return m_objService.cancelTransaction(cancelTransactionRequest)

    End Function

    Public Function RetrieveTransactionMetadata(ByVal RetrieveTransactionMetadataRequest As PaydiantWebService.RetrieveTransactionMetadataRequest) As PaydiantWebService.RetrieveTransactionMetadataResponse

        Return m_objService.RetrieveTransactionMetadata(RetrieveTransactionMetadataRequest)

    End Function

    Public Function UpdateTransaction(ByVal UpdateTransactionRequest As PaydiantWebService.UpdateTransactionRequest) As PaydiantWebService.UpdateTransactionResponse

        Return m_objService.UpdateTransaction(UpdateTransactionRequest)

    End Function

    ''' <summary>
    ''' Like the other three operations, this goes through the same hooks, so the header list, auth
    ''' and connection settings apply to it equally.
    ''' </summary>
    Public Function obtainCheckoutToken(ByVal obtainCheckoutTokenRequest As PaydiantWebService.obtainCheckoutTokenRequest) As PaydiantWebService.obtainCheckoutTokenResponse

        Return m_objService.obtainCheckoutToken(obtainCheckoutTokenRequest)

    End Function

    ''' <summary>
    ''' Generated gateway proxy extended with protocol hooks. The fields below are the only shared
    ''' state between the request, writer and reader stages of a call.
    ''' </summary>
    Public Class cPaydiantService
        Inherits PaydiantWebService.PosGatewayService

        Private m_bKeepAlive As Boolean
        ''' <summary>
        ''' Applied to the endpoint's ServicePoint only when greater than zero; the default of 6 is
        ''' used until changed.
        ''' </summary>
        Private m_iConnectionLimit As Integer = 6
        Private m_bSendChunked As Boolean
        Private m_szAuthHeader As String = String.Empty

        Private m_objSerivePoint As System.Net.ServicePoint

        ''' <summary>
        ''' Overwritten for each outgoing message; GetRequestXml reads its Xml text.
        ''' </summary>
        Private m_objXmlWriter As XmlWriterSpy

        ''' <summary>
        ''' Starts empty and is refreshed by every successful reply parse.
        ''' </summary>
        Private m_sResponse As String = String.Empty

        ''' <summary>
        ''' Persists across calls. Headers added once are given to every later writer until
        ''' ClearHeaders empties the list.
        ''' </summary>
        Private m_arrHeaders As New ArrayList()

        Public Sub ClearHeaders()
            m_arrHeaders.Clear()
        End Sub

        Public Sub AddHeader(ByVal szHeader As String)
            m_arrHeaders.Add(szHeader)

        End Sub

        ''' <summary>
        ''' The list is read only at this point, so headers must be added before the operation is
        ''' invoked to appear in that request.
        ''' </summary>
        Protected Overloads Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlWriter

            m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

            For Each szHeader As String In m_arrHeaders
                m_objXmlWriter.AddHeader(szHeader)
            Next

            Return m_objXmlWriter
        End Function

        Protected Overloads Overrides Function GetReaderForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlReader

            Dim objReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)

            Dim xmlDoc As New XmlDocument
            ' No external DTDs or entities are fetched while the reply is loaded.
            xmlDoc.XmlResolver = Nothing

            ' If parsing fails, the stored response is cleared and the parse error is passed on
            ' to the caller.
            Try
                xmlDoc.Load(objReader)
            Catch ex As Exception
                m_sResponse = String.Empty
                Throw
            End Try

            ' The indented snapshot is taken from the full document before any header is removed,
            ' so logs keep the header.
            Dim sw As New StringWriter
            Dim xtw As New XmlTextWriter(sw)
            xtw.Formatting = Formatting.Indented
            xmlDoc.WriteTo(xtw)
            m_sResponse = sw.ToString
            sw.Close()
            sw.Dispose()
            xtw.Close()


            ' The compact InnerXml, not the indented snapshot, is what gets edited. The search
            ' matches only the literal s prefix and removes only its first occurrence.
            Dim strXML As String = xmlDoc.InnerXml.ToString()
            If (Not (strXML) Is Nothing) Then
                If (strXML.Length > 0) Then
                    Dim HEADER_END_NODE As String = "</s:Header>"

                    ' Example: in <s:Envelope><s:Header><a/></s:Header><s:Body/></s:Envelope>,
                    ' start is 12 and end is 26, giving 14, plus 11 for </s:Header> makes 25.
                    ' Removing those characters leaves <s:Envelope><s:Body/></s:Envelope>.
                    Dim iIndexstart As Integer = strXML.IndexOf("<s:Header>")

                    Dim iIndexEnd As Integer = strXML.IndexOf(HEADER_END_NODE)

                    Dim iLength As Integer = iIndexEnd - iIndexstart

                    ' Both tags must be present. If either search returns -1, the string is left
                    ' as loaded.
                    If (iIndexstart > -1 AndAlso iIndexEnd > -1) Then

                        iLength += HEADER_END_NODE.Length

                        strXML = strXML.Remove(iIndexstart, iLength)

                    End If

                End If
            End If

            ' A fresh reader over the edited string replaces the consumed network reader, so the
            ' deserializer sees the reply without its header.
            Return XmlReader.Create(New StringReader(strXML))

        End Function

        Public ReadOnly Property GetResponseXml() As String
            Get
                If ((m_sResponse Is Nothing)) Then
                    Return String.Empty
                Else
                    Return m_sResponse
                End If
            End Get
        End Property

        Public ReadOnly Property GetRequestXml() As String
            Get
                If ((m_objXmlWriter Is Nothing)) Then
                    Return String.Empty
                Else
                    ' Turning &gt; and &lt; back into > and < makes escaped payloads readable, but
                    ' the text may not be well-formed XML.
                    Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End If
            End Get
        End Property

        ''' <summary>
        ''' Called for each operation before sending. Every setting below is taken from the fields
        ''' now, so later changes do not affect a request already built.
        ''' </summary>
        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
            Dim objWebRequest As System.Net.WebRequest = MyBase.GetWebRequest(uri)

            If ((Not objWebRequest Is Nothing)) Then

                If (TypeOf (objWebRequest) Is System.Net.HttpWebRequest) Then

                    DirectCast(objWebRequest, System.Net.HttpWebRequest).KeepAlive = m_bKeepAlive

                    DirectCast(objWebRequest, System.Net.HttpWebRequest).SendChunked = m_bSendChunked

                    ' The header value is "Basic " plus AuthHeader unchanged, so AuthHeader must
                    ' already be Base64 of user:password. An empty value or Nothing sends no
                    ' header. An error while adding the header is ignored.
                    If (Not String.IsNullOrEmpty(m_szAuthHeader)) Then
                        Try
                            DirectCast(objWebRequest, System.Net.HttpWebRequest).Headers.Add("Authorization", "Basic " + m_szAuthHeader)

                        Catch ex As Exception

                        End Try
                    End If

                    ' Stored for KillConnections. Because ServicePoints are shared per endpoint,
                    ' the limit applied below also governs other clients calling the same host.
                    m_objSerivePoint = DirectCast(objWebRequest, System.Net.HttpWebRequest).ServicePoint

                    If ((Me.ConnectionLimit > 0) AndAlso (Not m_objSerivePoint Is Nothing)) Then

                        If (m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit) Then
                            m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
                        End If


                        ' When the endpoint is at its limit, the thread yields its time slice
                        ' once; the request is returned regardless.
                        If (m_objSerivePoint.CurrentConnections = Me.ConnectionLimit) Then
                            System.Threading.Thread.Sleep(0)
                        End If
                    End If
                End If
            End If

            Return objWebRequest
        End Function

        ''' <summary>
        ''' Passes the response through unchanged; the reply text is captured later in
        ''' GetReaderForMessage.
        ''' </summary>
        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse

            Return MyBase.GetWebResponse(request)

        End Function

        ''' <summary>
        ''' MaxIdleTime is in milliseconds. Setting it to 100 lets idle connections on this endpoint
        ''' be closed soon, and it stays set for later requests.
        ''' </summary>
        Public Sub KillConnections()
            If ((Not m_objSerivePoint Is Nothing)) Then
                If ((m_objSerivePoint.CurrentConnections > 0)) Then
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
        ''' Keep-alive is switched on here. Chunked sending stays False and AuthHeader stays empty,
        ''' so no Authorization header is sent until one is set.
        ''' </summary>
        Public Sub New()
            MyBase.New()

            m_bKeepAlive = True

        End Sub

    End Class

End Class
End Namespace
