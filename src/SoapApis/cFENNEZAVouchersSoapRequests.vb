Imports System.Web.Services
Imports System.Xml
Imports System.Net
Imports System.Web.Services.Protocols
Imports System.IO
Imports SoapApis.fennezaVouchers


Namespace SoapApis
''' <summary>
''' Wraps cFENNEZAVouchersService so callers can configure it and log its traffic. After Dispose
''' every property returns its default and every setter does nothing.
''' </summary>
Public Class cFENNEZAVouchersSoapRequests

	Private m_objService As cFENNEZAVouchersService = Nothing
	
	Public Sub New()
		MyBase.New()
		m_objService = New cFENNEZAVouchersService()
	End Sub
	
	Public Property Url() As String
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.Url
			Else
				Return String.Empty
			End If
		End Get
		Set(ByVal Value As String)
			If Not (m_objService Is Nothing) Then
				m_objService.Url = Value
			End If
		End Set
	End Property
	
	Public Sub Abort()
		If Not (m_objService Is Nothing) Then
			Try
				m_objService.Abort()
			Catch objException As Exception

			End Try
		End If
	End Sub
	
	Public Sub KillConnections()
		If Not (m_objService Is Nothing) Then
			m_objService.KillConnections()
		End If
	End Sub
	
	Public Property [UserAgent]() As String
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.UserAgent
			Else
				Return String.Empty
			End If
		End Get
		Set(ByVal Value As String)
			If Not (m_objService Is Nothing) Then
				'Try--because the precise semantic of the [UserAgent] property is
				'dependent on the underlying version of WSDL.exe used to create
				'the web reference.
				Try
					m_objService.UserAgent = Value
				Catch objException As Exception

				End Try
			End If
		End Set
	End Property
	
	Public Property AuthHeader() As String
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.AuthHeader
			Else
				Return String.Empty
			End If
		End Get
		Set(ByVal Value As String)
			If Not (m_objService Is Nothing) Then
				'Try--because the precise semantic of the [AuthHeader] property is
				'dependent on the underlying version of WSDL.exe used to create
				'the web reference.
				Try
					m_objService.AuthHeader = Value
				Catch objException As Exception

				End Try
			End If
		End Set
	End Property
	
	Public Property Timeout() As Integer
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.Timeout
			Else
				Return 0
			End If
		End Get
		Set(ByVal Value As Integer)
			If Not (m_objService Is Nothing) Then
				'Try--because the precise semantic of the [Timeout] property is
				'dependent on the underlying version of WSDL.exe used to create
				'the web reference.
				Try
					m_objService.Timeout = Value
				Catch objException As Exception

				End Try
			End If
		End Set
	End Property
	
	Public Property SendChunked() As Boolean
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.SendChunked
			Else
				Return False
			End If
		End Get
		Set(ByVal Value As Boolean)
			If Not (m_objService Is Nothing) Then
				m_objService.SendChunked = Value
			End If
		End Set
	End Property
	
	Public Property KeepAliveService() As Boolean
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.KeepAliveService
			Else
				Return False
			End If
		End Get
		Set(ByVal Value As Boolean)
			If Not (m_objService Is Nothing) Then
				m_objService.KeepAliveService = Value
			End If
		End Set
	End Property
	
	Public Property Proxy() As IWebProxy
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.Proxy
			Else
				Return Nothing
			End If
		End Get
		Set(ByVal Value As IWebProxy)
			If Not (m_objService Is Nothing) Then
				'Try--because the precise semantic of the [Proxy] property is
				'dependent on the underlying version of WSDL.exe used to create
				'the web reference.
				Try
					m_objService.Proxy = Value
				Catch objException As Exception

				End Try
			End If
		End Set
	End Property
	
	Public ReadOnly Property GetRequestXml() As String
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.GetRequestXml
			Else
				Return String.Empty
			End If
		End Get
	End Property
	
	Public ReadOnly Property GetResponseXml() As String
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.GetResponseXml
			Else
				Return String.Empty
			End If
		End Get
	End Property
	
	Public Sub Dispose()
		If Not (m_objService Is Nothing) Then
			m_objService.Dispose()
			' Cleared so that the properties fall back to their defaults instead of touching a
			' disposed proxy.
			m_objService = Nothing
		End If
	End Sub
	
	''' <summary>
	''' There is no Nothing check here, so calling this after Dispose throws NullReferenceException.
	''' </summary>
	Public Function RedeemVoucher(ByVal apiKey As String, ByVal code As String, ByVal doRedemption As Integer) As SOAPServiceResponse
		Return Me.m_objService.RedeemVoucher(apiKey, code, doRedemption)
	End Function
	
	Public Class cFENNEZAVouchersService
		Inherits SOAPServiceService
		
		Private m_bKeepAlive As Boolean
		
		''' <summary>
		''' Six connections per host by default. GetWebRequest pushes this onto the shared
		''' ServicePoint.
		''' </summary>
		Private m_iConnectionLimit As Integer = 6
		
		Private m_bSendChunked As Boolean
		
		Private m_szAuthHeader As String = String.Empty
		
		Private m_objSerivePoint As ServicePoint
		
		Private m_objXmlWriter As XmlWriterSpy

        Private m_sResponse As String = String.Empty
		
		Private m_arrHeaders As ArrayList = New ArrayList()
		
		Public Sub ClearHeaders()
			Me.m_arrHeaders.Clear()
		End Sub
		
		Public Sub AddHeader(ByVal szHeader As String)
			Me.m_arrHeaders.Add(szHeader)
		End Sub
		
		''' <summary>
		''' A new writer is built for every outgoing message, so GetRequestXml always shows the last
		''' request this instance sent. Headers queued with AddHeader go into every message until
		''' ClearHeaders is called.
		''' </summary>
		Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlWriter
			
			Me.m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))
			
			Dim szHeader As String
			For Each szHeader In Me.m_arrHeaders
				Me.m_objXmlWriter.AddHeader(szHeader)
			Next
			
			Return Me.m_objXmlWriter
			
		End Function
		
		Protected Overrides Function GetReaderForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlReader
			Dim objReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
			Dim objXmlDocument As New XmlDocument
            Try
				objXmlDocument.Load(objReader)
			Catch objException As Exception
				Me.m_sResponse = String.Empty
				Throw

			End Try
			
			'clean response
			Dim objStringWriter As New StringWriter
			Dim objXmlTextWriter As New XmlTextWriter(objStringWriter)
			objXmlTextWriter.Formatting = Formatting.Indented
            objXmlDocument.WriteTo(objXmlTextWriter)
            ' The indented copy is taken before the header is stripped, so the logged response
            ' still holds the SOAP header that the proxy never sees.
            Me.m_sResponse = objStringWriter.ToString()
			objStringWriter.Close()
			objStringWriter.Dispose()
			objXmlTextWriter.Close()
            Dim szXmlInnerXml As String = objXmlDocument.InnerXml.ToString()
			If szXmlInnerXml IsNot Nothing AndAlso szXmlInnerXml.Length > 0 Then
				Dim szSearch As String = "</s:Header>"
				' This only matches the literal "s:" prefix, and a response using another prefix
				' keeps its header. Example: "<s:Header>" at 40 and "</s:Header>" at 120 give a
				' length of 80 + 11 = 91. That removes positions 40 through 130, the whole element
				' including its closing tag.
				Dim iIndexStart As Integer = szXmlInnerXml.IndexOf("<s:Header>")
				Dim iIndexEnd As Integer = szXmlInnerXml.IndexOf(szSearch)
				Dim iIndexLength As Integer = iIndexEnd - iIndexStart
				If iIndexStart > -1 AndAlso iIndexEnd > -1 Then
					iIndexLength = iIndexLength + szSearch.Length
					szXmlInnerXml = szXmlInnerXml.Remove(iIndexStart, iIndexLength)
				End If
			End If
			' The proxy deserializes from this string and not from the network stream, so it reads
			' the response without its header.
			Return System.Xml.XmlReader.Create(New StringReader(szXmlInnerXml))
			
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
				If Not (Me.m_objXmlWriter Is Nothing) Then
					' Entities are unescaped so that embedded payloads read as markup in logs. The
					' result is for display only and may no longer parse as XML.
					Return Me.m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
				Else
					Return String.Empty
				End If
			End Get
		End Property
		
		Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
			'Return value
			GetWebRequest = MyBase.GetWebRequest(uri)
			
			'Set the WebRequest members (currently KeepAlive & SendChunked only)
			If Not (GetWebRequest Is Nothing) AndAlso TypeOf GetWebRequest Is HttpWebRequest Then
				'Existing Imp
				DirectCast(GetWebRequest, HttpWebRequest).KeepAlive = Me.m_bKeepAlive
				DirectCast(GetWebRequest, HttpWebRequest).SendChunked = Me.m_bSendChunked
				
				'Conditionally add the Basic Authentication Header with our username|password
				If Not String.IsNullOrEmpty(Me.m_szAuthHeader) Then
					' The value is sent after "Basic " unchanged, so it must already be the Base64
					' credential. Nothing, like an empty value, sends no Authorization header.
					Try
						DirectCast(GetWebRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " & Me.m_szAuthHeader)
					Catch objException As Exception

					End Try
				End If
				
				'Set the ServicePoint to compare it after request is fired
				Me.m_objSerivePoint = DirectCast(GetWebRequest, HttpWebRequest).ServicePoint
				
				'Compare and wait, otherwise we could chew up too many connections
				'with a sustained batch of queries (with no -AutoResetEvent- set)
				If Me.ConnectionLimit > 0 AndAlso Not (Me.m_objSerivePoint Is Nothing) Then
					'Override for the reserved ConnectionLimit
					If Me.m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit Then
						' ServicePoint objects are shared per host, so this limit applies to every
						' request the process makes to the same host, not only to this proxy. A
						' ConnectionLimit of 0 or less leaves the existing limit as it is.
						Me.m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
					End If
					
					'Throttle outside connection threshold
					If Me.m_objSerivePoint.CurrentConnections = Me.ConnectionLimit Then
						System.Threading.Thread.Sleep(0)
					End If
				End If
			End If
			
			'Return value
			Return GetWebRequest
			
        End Function

        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
            Return MyBase.GetWebResponse(request)
        End Function

#Region " Updated functions "
		
		Public Sub KillConnections()
			If (Not (Me.m_objSerivePoint Is Nothing)) AndAlso _
				(Me.m_objSerivePoint.CurrentConnections > 0) Then
				' MaxIdleTime is in milliseconds, so connections idle for 100 ms get closed. This
				' does nothing until a request has set m_objSerivePoint.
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
			Set(ByVal value As Boolean)
				Me.m_bKeepAlive = value
			End Set
		End Property
		
		Public Property ConnectionLimit() As Integer
			Get
				Return Me.m_iConnectionLimit
			End Get
			Set(ByVal value As Integer)
				Me.m_iConnectionLimit = value
			End Set
		End Property
		
		Public Property SendChunked() As Boolean
			Get
				Return Me.m_bSendChunked
			End Get
			Set(ByVal value As Boolean)
				Me.m_bSendChunked = value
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
		
#End Region
		
		''' <summary>
		''' KeepAlive defaults to True. SendChunked stays False until it is set.
		''' </summary>
		Public Sub New()
			MyBase.New()
			'Set Defaults !!
			Me.m_bKeepAlive = True
		End Sub
	End Class
End Class
End Namespace
