' Wraps a nested SOAP client so callers reach its connection settings, the captured request and
' response XML, and three web methods through one object. The nested client adjusts every outgoing
' HTTP request: keep-alive, chunked sending, an optional Basic authorization header and the
' per-host connection limit. It wraps the message writer in XmlWriterSpy so the request XML can be
' read back later. It reloads each response into an XmlDocument, keeps an indented copy, and
' strips the s:Header element before deserialization. Both captures are overwritten on each call,
' so read them after one call and before the next.
Option Strict On
Imports System.Xml
Imports System.IO
Imports System.Net
Imports System.Web.Services.Protocols
Imports System.Threading
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports SoapApis.WellanexWebServices

Namespace SoapApis
	''' <summary>
	''' Wraps cWellanexService so callers reach the settings, the captured XML and the three web
	''' methods through one object. After Dispose the inner service is Nothing, so getters return
	''' empty defaults and setters do nothing.
	''' </summary>
	Public Class cWellanexSoapRequests

		''' Überschreiben des Standard-Web-Service und des SOAP-Clients
		Private m_objService As cWellanexService = Nothing

		Public Sub New()
			' The inner client's own constructor turns keep-alive on; chunked sending starts off
			' and the connection limit starts at 6.
			Me.m_objService = New cWellanexService
		End Sub


		''' Eigenschaft und Methode aktivieren, damit wir Informationen über Verbindungen verwalten können
		Public Property Url() As String
			Get
				If Me.m_objService IsNot Nothing Then
					Return Me.m_objService.Url
				Else
					Return String.Empty
				End If
			End Get
			Set(ByVal Value As String)
				If Me.m_objService IsNot Nothing Then
					Me.m_objService.Url = Value
				End If
			End Set
		End Property
		Public Sub Abort()
			' Abort goes to the base protocol's Abort; any exception it raises is swallowed, so
			' cancelling an idle or finished client has no effect.
			If Me.m_objService IsNot Nothing Then
				Try
					Me.m_objService.Abort()
				Catch ex As Exception
				End Try
			End If
		End Sub
		Public Sub KillConnections()
			' Acts on the service point remembered from the most recent request; before any
			' request has been made, nothing happens.
			If Me.m_objService IsNot Nothing Then
				Me.m_objService.KillConnections()
			End If
		End Sub


		''' Eigenschaften und Methoden aktivieren
		Public Property UserAgent() As String
			Get
				If Me.m_objService IsNot Nothing Then
					Return Me.m_objService.UserAgent
				Else
					Return String.Empty
				End If
			End Get
			Set(ByVal Value As String)
				If Me.m_objService IsNot Nothing Then
					Try
						Me.m_objService.UserAgent = Value
					Catch ex As Exception
					End Try
				End If
			End Set
		End Property
		''' <summary>
		''' The stored value goes after "Basic " in the Authorization header, so it must already be
		''' the encoded credential part, not a user name and password.
		''' </summary>
		Public Property AuthHeader() As String
			Get
				If Me.m_objService IsNot Nothing Then
					Return Me.m_objService.AuthHeader
				Else
					Return String.Empty
				End If
			End Get
			Set(ByVal Value As String)
				If Me.m_objService IsNot Nothing Then
					Try
						Me.m_objService.AuthHeader = Value
					Catch ex As Exception
					End Try
				End If
			End Set
		End Property
		''' <summary>
		''' The timeout is in milliseconds, as on the base web client; after Dispose the getter
		''' reports 0 instead of a real value.
		''' </summary>
		Public Property Timeout() As Integer
			Get
				If Me.m_objService IsNot Nothing Then
					Return Me.m_objService.Timeout
				Else
					Return 0
				End If
			End Get
			Set(ByVal Value As Integer)
				If Me.m_objService IsNot Nothing Then
					Try
						Me.m_objService.Timeout = Value
					Catch ex As Exception
					End Try
				End If
			End Set
		End Property
		Public Property SendChunked() As Boolean
			Get
				If Me.m_objService IsNot Nothing Then
					Return Me.m_objService.SendChunked
				Else
					Return False
				End If
			End Get
			Set(ByVal Value As Boolean)
				If Me.m_objService IsNot Nothing Then
					Me.m_objService.SendChunked = Value
				End If
			End Set
		End Property
		Public Property KeepAliveService() As Boolean
			Get
				If Me.m_objService IsNot Nothing Then
					Return Me.m_objService.KeepAliveService
				Else
					Return False
				End If
			End Get
			Set(ByVal Value As Boolean)
				If Me.m_objService IsNot Nothing Then
					Me.m_objService.KeepAliveService = Value
				End If
			End Set
		End Property
		Public Property Proxy() As IWebProxy
			Get
				If Me.m_objService IsNot Nothing Then
					Return Me.m_objService.Proxy
				Else
					Return Nothing
				End If
			End Get
			Set(ByVal Value As IWebProxy)
				If Me.m_objService IsNot Nothing Then
					Try
						Me.m_objService.Proxy = Value
					Catch ex As Exception
					End Try
				End If
			End Set
		End Property


		''' XML-Informationen protokollieren, die ausgetauscht wurden
		Public ReadOnly Property GetRequestXml() As String
			Get
				' Both XML getters return empty strings until a call has gone through, and again
				' after Dispose.
				If Me.m_objService IsNot Nothing Then
					Return Me.m_objService.GetRequestXml
				Else
					Return String.Empty
				End If
			End Get
		End Property
		Public ReadOnly Property GetResponseXml() As String
			Get
				If Me.m_objService IsNot Nothing Then
					Return Me.m_objService.GetResponseXml
				Else
					Return String.Empty
				End If
			End Get
		End Property


		''' Aufräumen
		Public Sub Dispose()
			If Me.m_objService IsNot Nothing Then
				' Clearing the field afterwards makes later property access and repeated Dispose
				' calls return defaults or do nothing.
				Me.m_objService.Dispose()
				Me.m_objService = Nothing
			End If
		End Sub


		''' Weiterleiten der öffentlichen Web-Methoden
		Public Function Authenticate(ByVal request As AuthenticateRequest) As AuthenticateResult
			' The web-method forwards use the inner service without a Nothing check, so they need
			' it undisposed; after Dispose they raise NullReferenceException.
			Return Me.m_objService.Authenticate(request)
		End Function
		Public Function ChargeRoom(ByVal authentication As Authentication, ByVal request As ChargeRoomRequest) As ChargeRoomResult
			Return Me.m_objService.ChargeRoom(authentication, request)
		End Function
		Public Function VerifyRoom(ByVal authentication As Authentication, ByVal request As VerifyRoomRequest) As VerifyRoomResult
			Return Me.m_objService.VerifyRoom(authentication, request)
		End Function


		''' Überschreiben des Standard-Web-Service und des SOAP-Clients
		Public Class cWellanexService
			Inherits EPOSService

			' Variablen
			Private m_bKeepAlive As Boolean
			''' <summary>
			''' A value of 0 or less skips the limit handling in GetWebRequest, leaving the service
			''' point's limit as it is.
			''' </summary>
			Private m_iConnectionLimit As Integer = 6
			Private m_bSendChunked As Boolean
			Private m_szAuthHeader As String = String.Empty
			Private m_objSerivePoint As ServicePoint
			''' <summary>
			''' Replaced by a new spy for every outgoing message, so GetRequestXml always shows the
			''' latest request.
			''' </summary>
			Private m_objXmlWriter As XmlWriterSpy
			Private m_sResponse As String = String.Empty

			''' <summary>
			''' Header strings stay here across calls until ClearHeaders runs; each new message
			''' writer gets them all, in insertion order.
			''' </summary>
			Private m_arrHeaders As New ArrayList

			Public Sub ClearHeaders()
				Me.m_arrHeaders.Clear()
			End Sub
			Public Sub AddHeader(ByVal szHeader As String)
				Me.m_arrHeaders.Add(szHeader)
			End Sub


			Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter

				' The base writer still produces the real message; the spy wraps it so the written
				' XML can also be read back.
				Me.m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

				' Wir wollen den Header anzeigen ... falls nötig
				For Each szHeader As String In Me.m_arrHeaders
					Me.m_objXmlWriter.AddHeader(szHeader)
				Next

				Return Me.m_objXmlWriter
			End Function
			Protected Overrides Function GetReaderForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlReader

				Dim reader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)

				Dim xmlDoc As New XmlDocument
				' With no resolver, loading does not fetch external DTDs or entities named in the
				' response.
				xmlDoc.XmlResolver = Nothing
				' A load failure is passed on to the caller with its original exception.
				Try
					xmlDoc.Load(reader)
				Catch ex As Exception
					' Clears the stored text so a failed load does not leave the previous call's
					' response on show.
					Me.m_sResponse = String.Empty
					Throw
				End Try

				' XML-Code abrufen ... als String speichern
				' ... hieraus entfernen wir dann den Header
				Dim objStream As StringWriter = New StringWriter
				Dim objWriter As New XmlTextWriter(objStream)
				' The indented copy is only for GetResponseXml; the reader returned below is built
				' from the unindented InnerXml.
				objWriter.Formatting = Formatting.Indented
				xmlDoc.WriteTo(objWriter)
				Me.m_sResponse = objStream.ToString
				objStream.Close()
				objStream.Dispose()
				objWriter.Close()


				' Aus den XML Code nun den Header entfernen
				Dim szReturnXml As String = xmlDoc.InnerXml.ToString
				If szReturnXml IsNot Nothing AndAlso szReturnXml.Length > 0 Then
					Dim szEndHeader As String = "</s:Header>"
					' Only the first header with the literal prefix "s" is found; a self-closing
					' <s:Header/> or another prefix is not matched.
					Dim iStartHeader As Integer = szReturnXml.IndexOf("<s:Header>")
					Dim iEndHeader As Integer = szReturnXml.IndexOf(szEndHeader)

					' Länge des Textes berechnen
					Dim iLen As Integer = iEndHeader - iStartHeader
					' Example: for "<s:Envelope><s:Header>abc</s:Header>...", iStartHeader is 12
					' and iEndHeader is 25, so iLen is 13 + 11 = 24, which removes exactly
					' "<s:Header>abc</s:Header>". If either tag is missing, the text is left
					' unchanged.
					If iStartHeader > -1 AndAlso iEndHeader > -1 Then
						iLen += szEndHeader.Length
						szReturnXml = szReturnXml.Remove(iStartHeader, iLen)
					End If

				End If

				Dim strResponse As StringReader = New StringReader(szReturnXml)
				' The base deserializer reads from this new reader, so it never sees the removed
				' header.
				Dim reader2 As XmlReader = XmlReader.Create(strResponse)

				Return reader2

			End Function
			Public ReadOnly Property GetResponseXml() As String
				Get
					If Me.m_sResponse Is Nothing Then
						Return String.Empty
					Else
						Return Me.m_sResponse
					End If
				End Get
			End Property
			Public ReadOnly Property GetRequestXml() As String
				Get
					If Me.m_objXmlWriter Is Nothing Then
						Return String.Empty
					Else
						' Turns escaped angle brackets back into markup so the captured text is
						' readable; the result is for display only and is not well-formed XML.
						Return Me.m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
					End If
				End Get
			End Property


			Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest

				' Runs for every outgoing request, so setting changes take effect from the next
				' call onward.
				Dim objWebRequest As WebRequest = MyBase.GetWebRequest(uri)
				If Not objWebRequest Is Nothing Then
					If TypeOf objWebRequest Is HttpWebRequest Then
						DirectCast(objWebRequest, HttpWebRequest).KeepAlive = Me.m_bKeepAlive
						DirectCast(objWebRequest, HttpWebRequest).SendChunked = Me.m_bSendChunked
						If Not String.IsNullOrEmpty(Me.m_szAuthHeader) Then
							Try
								' Any exception while adding the header is ignored, and the
								' request then goes out without authorization.
								DirectCast(objWebRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " & Me.m_szAuthHeader)
							Catch ex As Exception

							End Try
						End If

						' Wir versuchen hier das .NET-Framework zu umgehen, was die gleichzeitige Anzahl der mehreren
						' Verbindungen zum selben Server angeht. Das Standardlimit ist 2, was dem üblichen Verhalten
						' eines Browsers entspricht. (Internet Explorer 2, daher 2 gleichzeitige Worker-Threads)
						Me.m_objSerivePoint = DirectCast(objWebRequest, HttpWebRequest).ServicePoint

						' Wir sorgen dafür, die neuen Limits unabhängig von machine.config zu setzen
						' Übrigens: War für Usability-Tests ;-) ... dafür geeignet für Stress Testing
						If Me.ConnectionLimit > 0 AndAlso Me.m_objSerivePoint IsNot Nothing Then
							' A ServicePoint is shared by all requests to the same host in the
							' application domain, so raising the limit here also affects other
							' clients of that host.
							If Me.m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit Then
								Me.m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
							End If

							' wir geben die Verbindungen frei ;-)
							If Me.m_objSerivePoint.CurrentConnections = Me.ConnectionLimit Then
								' Sleep(0) only gives up the rest of the time slice; it does not
								' wait for a connection to become free.
								Thread.Sleep(0)		' Diesen Thread beenden und zurück an den Sheduler
							End If
						End If
					End If
				End If

				Return objWebRequest
			End Function
			Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
				' Passes through unchanged; request and response capture happen in the writer and
				' reader overrides instead.
				Return MyBase.GetWebResponse(request)
			End Function
			Public Sub KillConnections()
				If Not Me.m_objSerivePoint Is Nothing AndAlso Me.m_objSerivePoint.CurrentConnections > 0 Then
					Me.m_objSerivePoint.MaxIdleTime = 100
				End If
			End Sub
			Protected Overrides Sub Dispose(ByVal disposing As Boolean)
				' Only the base protocol is disposed; the spy writer and the cached service point
				' are left as they are.
				MyBase.Dispose(disposing)
			End Sub


			Public Property KeepAliveService() As Boolean
				Get
					Return Me.m_bKeepAlive
				End Get
				Set(ByVal Value As Boolean)
					Me.m_bKeepAlive = Value
				End Set
			End Property
			Public Property ConnectionLimit() As Integer
				Get
					Return Me.m_iConnectionLimit
				End Get
				Set(ByVal Value As Integer)
					Me.m_iConnectionLimit = Value
				End Set
			End Property
			Public Property SendChunked() As Boolean
				Get
					Return Me.m_bSendChunked
				End Get
				Set(ByVal Value As Boolean)
					Me.m_bSendChunked = Value
				End Set
			End Property

			Public Property AuthHeader() As String
				Get
					Return Me.m_szAuthHeader
				End Get
				Set(ByVal value As String)
					Me.m_szAuthHeader = value
				End Set
			End Property

			Public Sub New()
				' Keep-alive is the only default set here; the other settings keep their field
				' initializers.
				Me.m_bKeepAlive = True
			End Sub
		End Class

	End Class
End Namespace
