Option Strict On
Imports System.Net
Imports System.Web.Services.Protocols
Imports System.Threading
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports SoapApis.EPOSDataImportWebService



Namespace SoapApis
	''' <summary>
	''' Import client with the same connection tuning as cWellanexService but without XML capture.
	''' </summary>
	Public Class cEposDataImportService

		Inherits EPOSDataImport


		' Variablen
		Private m_bKeepAlive As Boolean
		''' <summary>
		''' Six connections per host by default; zero or less leaves the service point limit as it
		''' is.
		''' </summary>
		Private m_iConnectionLimit As Integer = 6
		Private m_bSendChunked As Boolean
		Private m_szAuthHeader As String = String.Empty
		Private m_objSerivePoint As ServicePoint
		Private m_objRequest As HttpWebRequest

		Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest

			Dim objWebRequest As WebRequest = MyBase.GetWebRequest(uri)
			If Not objWebRequest Is Nothing Then
				If TypeOf objWebRequest Is HttpWebRequest Then
					DirectCast(objWebRequest, HttpWebRequest).KeepAlive = Me.m_bKeepAlive
					DirectCast(objWebRequest, HttpWebRequest).SendChunked = Me.m_bSendChunked
					If Not String.IsNullOrEmpty(Me.m_szAuthHeader) Then
						Try
							' Expects an already Base64-encoded "user:password". A failure to add
							' the header is ignored and the request is sent without it.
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
						' The service point is shared per host in the process, so this changes the
						' limit for every client of that host.
						If Me.m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit Then
							Me.m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
						End If

						' wir geben die Verbindungen frei ;-)
						If Me.m_objSerivePoint.CurrentConnections = Me.ConnectionLimit Then
							' Only yields the time slice; the request is returned either way and
							' queues if the limit is reached.
							Thread.Sleep(0)		' Diesen Thread beenden und zurück an den Sheduler
						End If
					End If

					Me.m_objRequest = CType(objWebRequest, HttpWebRequest)
				End If
			End If

			Return objWebRequest
		End Function
		Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
			Return MyBase.GetWebResponse(request)
		End Function
		Public Sub KillConnections()
			If Not Me.m_objSerivePoint Is Nothing AndAlso Me.m_objSerivePoint.CurrentConnections > 0 Then
				' Idle connections close after 100 ms. Before the first request there is no
				' service point and nothing changes.
				Me.m_objSerivePoint.MaxIdleTime = 100
			End If
		End Sub
		Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
			Me.m_bKeepAlive = True
		End Sub
	End Class
End Namespace
