' Wraps a SOAP client proxy built on HTNG_Interface and passes connection settings and five
' service operations through to it. The nested client records each outgoing message through
' XmlWriterSpy and adds any queued header strings to it. It loads each response into an
' XmlDocument, keeps an indented copy, and gives the deserializer a reader over the text with the
' first s:Header element removed. Before each call, GetWebRequest applies keep-alive, chunking,
' Basic authorization and a per-service-point connection limit. Every wrapper property returns a
' default once Dispose clears the inner client, but the operation methods use it directly, so they
' must be called before Dispose.
Imports System.Security.Cryptography
Imports System.Net
Imports System.Xml
Imports System.IO
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Threading

Namespace SoapApis

Public Class cLorriVanSoapRequests
	''' <summary>
	''' Created in the constructor and set back to Nothing only by Dispose, which is why each
	''' wrapper property checks it first.
	''' </summary>
	Private m_objService As cLorriVanService = Nothing

    Public Sub New()
        m_objService = New cLorriVanService()
    End Sub

    Public Property Url() As String
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.Url
            End If
            Return String.Empty
        End Get
        Set
            If Not m_objService Is Nothing Then
                m_objService.Url = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Any exception from the inner Abort is discarded, so this never raises to the caller.
    ''' </summary>
    Public Sub Abort()
        If Not m_objService Is Nothing Then
            Try
                m_objService.Abort()
            Catch ex As Exception
            End Try
        End If
    End Sub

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
        Set
            If Not m_objService Is Nothing Then
                ' Failures from this setter, like those of AuthHeader, Timeout and Proxy, are
                ' discarded silently.
                Try
                    m_objService.UserAgent = Value
                Catch ex As Exception
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only stored here; the inner client reads it when it builds the next web request, so it must
    ''' be set before the call it should apply to.
    ''' </summary>
    Public Property AuthHeader() As String
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.AuthHeader
            End If
            Return String.Empty
        End Get
        Set
            If Not m_objService Is Nothing Then
                Try
                    m_objService.AuthHeader = Value
                Catch ex As Exception
                End Try
            End If
        End Set
    End Property

    Public Property Timeout() As Integer
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.Timeout
            End If
            Return 0
        End Get
        Set
            If Not m_objService Is Nothing Then
                Try
                    m_objService.Timeout = Value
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
        Set
            If Not m_objService Is Nothing Then
                m_objService.SendChunked = Value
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
        Set
            If Not m_objService Is Nothing Then
                m_objService.KeepAliveService = Value
            End If
        End Set
    End Property

    Public Property Proxy() As System.Net.IWebProxy
        Get
            If Not m_objService Is Nothing Then
                Return m_objService.Proxy
            End If
            Return Nothing
        End Get
        Set
            If Not m_objService Is Nothing Then
                Try
                    m_objService.Proxy = Value
                Catch ex As Exception
                End Try
            End If
        End Set
    End Property

	#Region "XML Helpers"

	''' <summary>
	''' Returns the text captured from the most recent outgoing message, or empty if none has been
	''' sent.
	''' </summary>
	Public ReadOnly Property GetRequestXml() As String
		Get
			If Not m_objService Is Nothing Then
				Return m_objService.GetRequestXml
			End If
			Return String.Empty
		End Get
	End Property

	Public ReadOnly Property GetResponseXml() As String
		Get
			If Not m_objService Is Nothing Then
				Return m_objService.GetResponseXml
			End If
			Return String.Empty
		End Get
	End Property

	#End Region

	''' <summary>
	''' After this, properties return defaults and Abort or KillConnections do nothing, while the
	''' operation methods below still need the inner client.
	''' </summary>
	Public Sub Dispose()
		If Not m_objService Is Nothing Then
			m_objService.Dispose()
			m_objService = Nothing
		End If
	End Sub

	''' <summary>
	''' Each operation forwards to the inner client, whose overrides capture the request, apply HTTP
	''' settings and strip the response header.
	''' </summary>
	Public Function [GetTransaction](ByVal [GetTransactionRequest] As Global.SoapApis.LorriVanWebService.GetTransactionRequest) As Global.SoapApis.LorriVanWebService.GetTransactionResponse
		Return m_objService.[GetTransaction]([GetTransactionRequest])
	End Function

	Public Function [GetConfigInfo](ByVal [GetConfigInfoRequest] As Global.SoapApis.LorriVanWebService.GetConfigInfoRequest) As Global.SoapApis.LorriVanWebService.GetConfigInfoResponse
		Return m_objService.[GetConfigInfo]([GetConfigInfoRequest])
	End Function

	Public Function [RetrieveReservations](ByVal [OTA_ReadRQ] As Global.SoapApis.LorriVanWebService.OTA_ReadRQ) As Global.SoapApis.LorriVanWebService.OTA_ResRetrieveRS
		Return m_objService.[RetrieveReservations]([OTA_ReadRQ])
	End Function

	Public Function [CheckReadiness](ByVal [OTA_PingRQ] As Global.SoapApis.LorriVanWebService.OTA_PingRQ) As Global.SoapApis.LorriVanWebService.OTA_PingRS
		Return m_objService.[CheckReadiness]([OTA_PingRQ])
	End Function

	Public Function [PostCharge](ByVal [HTNG_ChargePostingRQ] As Global.SoapApis.LorriVanWebService.HTNG_ChargePostingRQ) As Global.SoapApis.LorriVanWebService.HTNG_ChargePostingRS
		Return m_objService.[PostCharge]([HTNG_ChargePostingRQ])
	End Function


    ''' <summary>
    ''' Proxy subclass that hooks message serialization and request creation, keeping per-instance
    ''' state for the last request and response.
    ''' </summary>
    Public Class cLorriVanService
		Inherits Global.SoapApis.LorriVanWebService.HTNG_Interface
		Private m_bKeepAlive As Boolean
		''' <summary>
		''' Applied to the request's service point whenever it is positive.
		''' </summary>
		Private m_iConnectionLimit As Integer = 6
		Private m_bSendChunked As Boolean
		Private m_szAuthHeader As String = String.Empty
		''' <summary>
		''' Service point of the latest request, kept so KillConnections can act on it later.
		''' </summary>
		Private m_objSerivePoint As ServicePoint
		Private m_objXmlWriter As XmlWriterSpy
		Private m_sResponse As String = String.Empty
		''' <summary>
		''' Header strings are handed to every new writer spy and persist across calls until
		''' ClearHeaders runs.
		''' </summary>
		Private m_arrHeaders As New ArrayList

		#Region "Xml Helpers"

		Public Sub ClearHeaders()
			m_arrHeaders.Clear()
		End Sub

		Public Sub AddHeader(ByVal szHeader As String)
			m_arrHeaders.Add(szHeader)
		End Sub

		''' <summary>
		''' A new spy replaces the previous one for each outgoing message, so GetRequestXml reflects
		''' only the latest request.
		''' </summary>
		Protected Overrides Function GetWriterForMessage(ByVal [Message] As SoapClientMessage, ByVal bufferSize As Integer) As XmlWriter
			' Intercept the message writer
			m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(Message, bufferSize))
			' Add any headers that need to be added
			For Each szHeader As String In m_arrHeaders
				m_objXmlWriter.AddHeader(szHeader)
			Next
			' Return the intercepted writer
			Return m_objXmlWriter
		End Function

		''' <summary>
		''' Reads the whole response before the deserializer sees it, so the stored copy and the
		''' returned reader come from the same document.
		''' </summary>
		Protected Overrides Function GetReaderForMessage(ByVal [Message] As SoapClientMessage, ByVal bufferSize As Integer) As XmlReader
			' Get the response
			Dim objXmlReader As XmlReader = MyBase.GetReaderForMessage(Message, bufferSize)
			' Load it as a document
			Dim objXmlDocument As New XmlDocument()
			' If loading fails, the error is passed on to the caller.
			Try
				' A load failure clears the stored response before rethrowing, so GetResponseXml
				' never shows text from an earlier call.
				objXmlDocument.Load(objXmlReader)
			Catch ex As Exception
				m_sResponse = String.Empty
				Throw
			End Try
			' Create the string
			Dim objStringWriter As New StringWriter()
			' Create an xml text writer
			Dim objXmlTextWriter As New XmlTextWriter(objStringWriter)
			' The indented text feeds only GetResponseXml; the reader returned below is built from
			' InnerXml instead.
			objXmlTextWriter.Formatting = Formatting.Indented
			' Put the xmldocument into the text writer
			objXmlDocument.WriteTo(objXmlTextWriter)
			' Get the string out of the text writter
			m_sResponse = objStringWriter.ToString()
			' Close the text writer
			objStringWriter.Close()
			objStringWriter.Dispose()
			objXmlTextWriter.Close()
			' Remove the SOAP header
			Dim szBuffer As String = objXmlDocument.InnerXml.ToString
			If Not szBuffer Is Nothing Then
				If (szBuffer.Length > 0) Then
					Dim iHeaderStart As Integer, iHeaderEnd As Integer
					Dim iHeaderLen As Integer
					Dim szClosingHeader As String = "</s:Header>"
					' Only the first literal "<s:Header>" and "</s:Header>" are matched. For
					' example, opening at 40 and closing at 90 gives 50 + 11 = 61 characters
					' removed from index 40, the closing tag included. Headers with attributes or
					' another prefix stay in place.
					iHeaderStart = szBuffer.IndexOf("<s:Header>")
					iHeaderEnd = szBuffer.IndexOf(szClosingHeader)
					iHeaderLen = iHeaderEnd - iHeaderStart
					If ((iHeaderStart > -1) AndAlso (iHeaderEnd > -1)) Then
						iHeaderLen = iHeaderLen + szClosingHeader.Length
						szBuffer = szBuffer.Remove(iHeaderStart, iHeaderLen)
					End If
				End If
			End If
			' The base deserializer reads the response from this stripped text, not from the
			' original stream.
			Return XmlReader.Create(New StringReader(szBuffer))
		End Function

		Public ReadOnly Property GetResponseXml() As String
			Get
				If m_sResponse Is Nothing Then
					Return String.Empty
				End If
				Return m_sResponse
			End Get
		End Property

		Public ReadOnly Property GetRequestXml() As String
			Get
				If m_objXmlWriter Is Nothing Then
					Return String.Empty
				End If
				' Turns escaped angle brackets back into markup, so escaped content inside element
				' text shows as raw tags in the captured string.
				Return m_objXmlWriter.Xml().Replace("&gt;", ">").Replace("&lt;", "<")
			End Get
		End Property

		#End Region

		Protected Overrides Function GetWebRequest(ByVal uri As Uri) As WebRequest
			' Keep alive or not set the value and close when set to false.
			Dim objWebRequest As WebRequest = MyBase.GetWebRequest(uri)
			' The settings are applied only to HttpWebRequest; any other request type is returned
			' unchanged.
			If Not objWebRequest Is Nothing AndAlso TypeOf objWebRequest Is HttpWebRequest Then
				CType(objWebRequest, HttpWebRequest).KeepAlive = m_bKeepAlive
				CType(objWebRequest, HttpWebRequest).SendChunked = m_bSendChunked
                ' An empty string or Nothing sends no Authorization header.
                ' The value is sent after "Basic " exactly as given, so it must already be
                ' encoded.
                If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                    Try
                        ' If adding the header throws, the request is sent without Authorization.
                        CType(objWebRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                    Catch ex As Exception
                    End Try
                End If
                m_objSerivePoint = CType(objWebRequest, HttpWebRequest).ServicePoint
				' A zero or negative ConnectionLimit leaves the service point's own limit
				' untouched.
				If Me.ConnectionLimit > 0 AndAlso Not m_objSerivePoint Is Nothing Then
					' Do we need to change the connection limit for the service point
					If m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit Then
						m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
					End If
					' Have we hit the connection limit
                    If m_objSerivePoint.CurrentConnections = Me.ConnectionLimit Then
                        ' Yields only the rest of the thread's time slice when the connection
                        ' count equals the limit; it does not wait for a connection to free up.
                        Thread.Sleep(0)
                    End If
				End If
			End If
			Return objWebRequest
		End Function

		Protected Overrides Function GetWebResponse(ByVal request As WebRequest) As WebResponse
			Return MyBase.GetWebResponse(request)
		End Function

		Public Sub KillConnections()
			If Not m_objSerivePoint Is Nothing AndAlso m_objSerivePoint.CurrentConnections > 0 Then
				' Shortens the idle time to 100 milliseconds so idle connections on this service
				' point close soon. It does nothing before any request has been made or while no
				' connections are open.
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
			Set
				m_bKeepAlive = Value
			End Set
		End Property

		Public Property ConnectionLimit() As Integer
			Get
				Return m_iConnectionLimit
			End Get
			Set
				m_iConnectionLimit = Value
			End Set
		End Property

		Public Property SendChunked() As Boolean
			Get
				Return m_bSendChunked
			End Get
			Set
				m_bSendChunked = Value
			End Set
		End Property

		Public Property AuthHeader() As String
			Get
				Return m_szAuthHeader
			End Get
			Set
				m_szAuthHeader = Value
			End Set
		End Property

        Public Sub New()
            ' Keep-alive is on by default, while chunking is off and the auth value is empty until
            ' set.
            m_bKeepAlive = True
        End Sub

	End Class

End Class

End Namespace
