' Wraps a generated SOAP client for a voucher operation behind a facade that forwards settings and
' calls to one nested service object created in the constructor. The nested class hooks the SOAP
' pipeline. GetWebRequest applies keep-alive, chunking, Basic authorization and a connection limit
' to each HTTP request. GetWriterForMessage wraps the outgoing writer in an XmlWriterSpy so the
' request text can be read back, and GetReaderForMessage parses the reply, keeps an indented copy,
' and gives the deserializer the reply with its first s:Header element cut out. Settings are read
' when the request is built, so they must be set before Voucher is called, and the captured texts
' describe only the latest call.
Imports System.Xml
Imports System.IO
Imports System.Web.Services.Protocols
Imports System.Xml.XPath

Namespace SoapApis
Public Class cPassBookSoapRequests

  ''' <summary>
  ''' The one service instance every member delegates to. It is set in the constructor and becomes
  ''' Nothing only in Dispose; after that, getters return empty, zero, False or Nothing and setters
  ''' do nothing.
  ''' </summary>
  Private m_objService As cPassBookService = Nothing

  Public Sub New()
    MyBase.New()

    m_objService = New cPassBookService()

  End Sub

  ''' <summary>
  ''' Read and written straight through. Unlike UserAgent or Timeout, an exception from this setter
  ''' is not caught and reaches the caller.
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
    ''' Any exception from the base Abort is swallowed, so callers never see a failure from this
    ''' method.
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
    ''' Works only on a ServicePoint remembered from an earlier request, so before the first call it
    ''' does nothing.
    ''' </summary>
    Public Sub KillConnections()
        If ((Not (m_objService) Is Nothing)) Then

            m_objService.KillConnections()

        End If
    End Sub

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
    ''' Stored on the service and read only when the next HTTP request is built, so a change applies
    ''' from the next call onward.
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
    ''' Returns 0 after Dispose. Any exception from the base setter is swallowed, so the previous
    ''' value stays in place and the caller is not told.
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
    ''' Defaults to True from the service constructor and is copied onto HttpWebRequest.KeepAlive
    ''' for each request.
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
    ''' Both captured texts belong to the most recent message and are empty before the first call.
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
    ''' Clears the field after disposing, so a second call does nothing.
    ''' </summary>
    Public Sub Dispose()
        If ((Not (m_objService) Is Nothing)) Then
            m_objService.Dispose()
            m_objService = Nothing
        End If

    End Sub
    ''' <summary>
    ''' During this call the pipeline hooks below refresh the texts that GetRequestXml and
    ''' GetResponseXml return afterwards.
    ''' </summary>
    Public Function Voucher(ByVal voucher1 As String, ByVal amount As Double, ByVal redeem As Boolean, ByVal storeId As String, ByVal tillNumber As Integer, ByVal clerkId As Long) As PassBookWebService.cVoucherResult

        Return m_objService.Voucher(voucher1, amount, redeem, storeId, tillNumber, clerkId)

    End Function

  ''' <summary>
  ''' Subclass of the generated proxy that overrides its protocol hooks. Its fields are per
  ''' instance, but the ServicePoint it tunes is shared by all requests to the same endpoint.
  ''' </summary>
  Public Class cPassBookService
    Inherits PassBookWebService.purchase

    Private m_bKeepAlive As Boolean
    ''' <summary>
    ''' The default is 6. A value of 0 or less leaves the ServicePoint's own limit untouched.
    ''' </summary>
    Private m_iConnectionLimit As Integer = 6
    Private m_bSendChunked As Boolean
    Private m_szAuthHeader As String = String.Empty

    Private m_objSerivePoint As System.Net.ServicePoint

    ''' <summary>
    ''' Replaced on every outgoing message, so it holds the writer of the latest request.
    ''' </summary>
    Private m_objXmlWriter As XmlWriterSpy

    ''' <summary>
    ''' Indented copy of the latest reply, including its header. It is reset to empty when a reply
    ''' fails to parse.
    ''' </summary>
    Private m_sResponse As String = String.Empty

    ''' <summary>
    ''' Header strings kept across calls until ClearHeaders is called. Every new writer receives all
    ''' of them, in insertion order.
    ''' </summary>
    Private m_arrHeaders As New ArrayList()

    Public Sub ClearHeaders()
      m_arrHeaders.Clear()
    End Sub

    Public Sub AddHeader(ByVal szHeader As String)
      m_arrHeaders.Add(szHeader)

    End Sub

    ''' <summary>
    ''' Called by the SOAP pipeline once per outgoing message. The header list is read only here, so
    ''' it must be filled before the call.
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
      ' With no resolver, loading does not fetch external DTDs or entities referenced by the
      ' reply.
      xmlDoc.XmlResolver = Nothing

      ' A load failure is passed on to the caller with its original cause.
      Try
        xmlDoc.Load(objReader)
      Catch ex As Exception
        m_sResponse = String.Empty
        Throw
      End Try

      ' The indented copy is taken before the header is stripped, so GetResponseXml shows the full
      ' reply while deserialization sees the reduced one.
      Dim sw As New StringWriter
      Dim xtw As New XmlTextWriter(sw)
      xtw.Formatting = Formatting.Indented
      xmlDoc.WriteTo(xtw)
      m_sResponse = sw.ToString
      sw.Close()
      sw.Dispose()
      xtw.Close()


      ' InnerXml is the compact form, not the indented text above. Because this is a plain string
      ' search, only the literal s prefix is matched and only the first header element is removed.
      Dim strXML As String = xmlDoc.InnerXml.ToString()
      If (Not (strXML) Is Nothing) Then
        If (strXML.Length > 0) Then
          Dim HEADER_END_NODE As String = "</s:Header>"

          ' Example: for <s:Envelope><s:Header><a/></s:Header><s:Body/></s:Envelope>, start is 12
          ' and end is 26. The length 14 plus 11 for the closing tag gives 25 characters removed,
          ' leaving <s:Envelope><s:Body/></s:Envelope>.
          Dim iIndexstart As Integer = strXML.IndexOf("<s:Header>")

          Dim iIndexEnd As Integer = strXML.IndexOf(HEADER_END_NODE)

          Dim iLength As Integer = iIndexEnd - iIndexstart

          ' If either tag is missing, the text is passed on unchanged and the length computed
          ' above goes unused.
          If (iIndexstart > -1 AndAlso iIndexEnd > -1) Then

            iLength += HEADER_END_NODE.Length

            strXML = strXML.Remove(iIndexstart, iLength)

          End If

        End If
      End If

      ' The deserializer reads from this new reader over the edited string, because the original
      ' reader has already been consumed by the load.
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
          ' For example, captured text &lt;b&gt; comes back as <b>, so the result is meant for
          ' display or logging.
          Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
        End If
      End Get
    End Property

    ''' <summary>
    ''' Runs for every call before sending. Settings are copied from the fields at this point, so
    ''' changes made between calls take effect on the next request.
    ''' </summary>
    Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
      Dim objWebRequest As System.Net.WebRequest = MyBase.GetWebRequest(uri)

      If ((Not objWebRequest Is Nothing)) Then

        If (TypeOf (objWebRequest) Is System.Net.HttpWebRequest) Then

          DirectCast(objWebRequest, System.Net.HttpWebRequest).KeepAlive = m_bKeepAlive

          DirectCast(objWebRequest, System.Net.HttpWebRequest).SendChunked = m_bSendChunked

          ' The value is sent verbatim after "Basic ", so it must already be the Base64 of
          ' user:password. Empty or Nothing sends no header. A failure to add
          ' the header is ignored.
          If (Not String.IsNullOrEmpty(m_szAuthHeader)) Then
            Try
              DirectCast(objWebRequest, System.Net.HttpWebRequest).Headers.Add("Authorization", "Basic " + m_szAuthHeader)

            Catch ex As Exception

            End Try
          End If

          ' Remembered so KillConnections can later act on the same endpoint. Because
          ' ServicePoints are shared per endpoint, the limit set below affects every client
          ' talking to it.
          m_objSerivePoint = DirectCast(objWebRequest, System.Net.HttpWebRequest).ServicePoint

          If ((Me.ConnectionLimit > 0) AndAlso (Not m_objSerivePoint Is Nothing)) Then

            If (m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit) Then
              m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
            End If


            ' At the limit, the thread gives up the rest of its time slice once. The request is
            ' returned and proceeds in either case.
            If (m_objSerivePoint.CurrentConnections = Me.ConnectionLimit) Then
              System.Threading.Thread.Sleep(0)
            End If
          End If
        End If
      End If

      Return objWebRequest
    End Function

    ''' <summary>
    ''' Passes the response through unchanged; the reply text is captured in GetReaderForMessage
    ''' instead.
    ''' </summary>
    Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse

      Return MyBase.GetWebResponse(request)

    End Function

    ''' <summary>
    ''' MaxIdleTime is in milliseconds, so connections on this endpoint left idle for over 100 ms
    ''' may be closed. The setting stays on the shared ServicePoint for later requests too.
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
    ''' Keep-alive starts on, chunked sending starts off and AuthHeader starts empty, so no
    ''' Authorization header is sent until one is set.
    ''' </summary>
    Public Sub New()
      MyBase.New()

      m_bKeepAlive = True

    End Sub

  End Class
End Class
End Namespace
