' Wraps a SOAP gift-card client so callers can set transport options and read back the raw XML of
' each call. The outer class forwards every property and call to a nested subclass of the service
' proxy, and its properties return defaults once Dispose has dropped that subclass. The subclass
' hooks the SOAP pipeline at three points. GetWebRequest applies keep-alive, chunking, an optional
' Basic Authorization header and a connection limit. GetWriterForMessage wraps the outgoing writer
' in XmlWriterSpy, injects queued header strings and keeps the request text. GetReaderForMessage
' buffers the whole response, stores an indented copy and strips the first s:Header element before
' the base deserializer reads it. GetRequestXml and GetResponseXml reflect only the most recent
' call.
Imports System.Web.Services
Imports System.Xml
Imports System.Net
Imports System.Web.Services.Protocols
Imports System.IO
Imports SoapApis.GiftCardWebService

Namespace SoapApis
Public Class cGiftCardSoapRequests
	
	''' <summary>
	''' Created in the constructor and set to Nothing by Dispose. The properties and
	''' Abort/KillConnections check it first, but the service-call functions below use it directly,
	''' so those calls require that Dispose has not run.
	''' </summary>
	Private m_objService As cGiftCardService = Nothing
	
	Public Sub New()
		MyBase.New()
		m_objService = New cGiftCardService()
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
	
	''' <summary>
	''' Any exception from the base Abort is swallowed, so this can be called whether or not a call
	''' is in flight.
	''' </summary>
	Public Sub Abort()
		If Not (m_objService Is Nothing) Then
			Try
				m_objService.Abort()
			Catch objException As Exception

			End Try
		End If
	End Sub
	
	''' <summary>
	''' Acts only on the service point recorded by the inner service's last GetWebRequest; before
	''' any call it does nothing.
	''' </summary>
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
	
	''' <summary>
	''' Text captured by the spy writer for the last outgoing message, with escaped angle brackets
	''' turned back into literal ones. It is empty before the first call and after Dispose.
	''' </summary>
	Public ReadOnly Property GetRequestXml() As String
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.GetRequestXml
			Else
				Return String.Empty
			End If
		End Get
	End Property
	
	''' <summary>
	''' The indented copy of the last response. It is empty if that response failed to load as XML.
	''' </summary>
	Public ReadOnly Property GetResponseXml() As String
		Get
			If Not (m_objService Is Nothing) Then
				Return m_objService.GetResponseXml
			Else
				Return String.Empty
			End If
		End Get
	End Property
	
	''' <summary>
	''' The inner reference is cleared after disposal, so a second Dispose is a no-op and later
	''' property reads fall back to defaults.
	''' </summary>
	Public Sub Dispose()
		If Not (m_objService Is Nothing) Then
			m_objService.Dispose()
			m_objService = Nothing
		End If
	End Sub
	
	''' <summary>
	''' Each of these forwards straight to the inner service. Options set through the properties
	''' above take effect here, because the inner overrides read them on every request.
	''' </summary>
	Public Function ServiceTest(ByVal szKey As String, ByVal szData As String, ByVal iEcm As Integer) As cServiceTestResult
		ServiceTest = Me.m_objService.ServiceTest(szKey, szData, iEcm)
	End Function
	
	Public Function CheckCompanyCode(ByVal sCompanyCode As String) As Boolean
		CheckCompanyCode = Me.m_objService.CheckCompanyCode(sCompanyCode)
	End Function
	
	Public Function GiftCardProc(ByVal eGiftCardProcType As eNumGiftCardProcType, ByVal szKey As String, ByVal szData As String, ByVal iEcm As Integer) As cWebServiceResult
		Return Me.m_objService.GiftCardProc(eGiftCardProcType, szKey, szData, iEcm)
	End Function
	
	Public Function RequestToken(ByVal szData As String, ByVal iEcm As Integer) As cRequestTokenResult
		Return Me.m_objService.RequestToken(szData, iEcm)
	End Function
	
	Public Function PartnerCheckBalance(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal szCardNo As String, ByVal szCardPin As String, ByVal lClerkID As Long) As cPartnerCheckBalanceResult
		Return Me.m_objService.PartnerCheckBalance(szKey, szLocation, iTerminalNo, ePartnerType, szCardNo, szCardPin, lClerkID)
	End Function
	
	Public Function PartnerTransaction(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal eTransLineType As eGiftLineType, ByVal szCardNo As String, ByVal dValue As Double, ByVal szCardPin As String, ByVal lClerkID As Long, ByVal szBaseCurrency As String, ByVal szUPC As String) As cPartnerTransactionResult
		Return Me.m_objService.PartnerTransaction(szKey, szLocation, iTerminalNo, ePartnerType, eTransLineType, szCardNo, dValue, szCardPin, lClerkID, szBaseCurrency, szUPC)
	End Function
	
	Public Function PartnerReverseTransaction(ByVal szKey As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal ePartnerType As eNumPartnerType, ByVal szCardNo As String, ByVal dValue As Double, ByVal szCardPin As String, ByVal szTransRef1 As String, ByVal szTransRef2 As String, ByVal lClerkID As Long, ByVal szBaseCurrency As String) As cPartnerReverseTransactionResult
		Return Me.m_objService.PartnerReverseTransaction(szKey, szLocation, iTerminalNo, ePartnerType, szCardNo, dValue, szCardPin, szTransRef1, szTransRef2, lClerkID, szBaseCurrency)
	End Function
	
	''' <summary>
	''' Holds the options the outer wrapper sets and applies them inside the SOAP request and
	''' response pipeline.
	''' </summary>
	Public Class cGiftCardService
		Inherits Global.SoapApis.GiftCardWebService.GiftCardWebService
		
		Private m_bKeepAlive As Boolean
		
		''' <summary>
		''' Default 6. GetWebRequest pushes it onto the ServicePoint only when it is greater than
		''' zero; zero or a negative value leaves the service point's own limit in place.
		''' </summary>
		Private m_iConnectionLimit As Integer = 6
		
		Private m_bSendChunked As Boolean
		
		Private m_szAuthHeader As String = String.Empty
		
		''' <summary>
		''' Overwritten by every GetWebRequest. It stays Nothing until the first request, which is
		''' why KillConnections checks it.
		''' </summary>
		Private m_objSerivePoint As ServicePoint
		
		''' <summary>
		''' Replaced for every outgoing message, so GetRequestXml never mixes text from two calls.
		''' </summary>
		Private m_objXmlWriter As XmlWriterSpy

        Private m_sResponse As String = String.Empty
		
		''' <summary>
		''' Header strings persist across calls until ClearHeaders runs. Each one is handed to the
		''' spy writer for every later request.
		''' </summary>
		Private m_arrHeaders As ArrayList = New ArrayList()
		
		Public Sub ClearHeaders()
			Me.m_arrHeaders.Clear()
		End Sub
		
		Public Sub AddHeader(ByVal szHeader As String)
			Me.m_arrHeaders.Add(szHeader)
		End Sub
		
		''' <summary>
		''' The spy wraps the base writer first and receives the headers afterwards, so headers
		''' added between calls apply from the next message on.
		''' </summary>
		Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlWriter
			
			Me.m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))
			
			Dim szHeader As String
			For Each szHeader In Me.m_arrHeaders
				Me.m_objXmlWriter.AddHeader(szHeader)
			Next
			
			Return Me.m_objXmlWriter
			
		End Function
		
		''' <summary>
		''' Loads the entire response into a document before anything is deserialized, keeps a
		''' readable copy, then returns a fresh reader over edited text in place of the network
		''' reader.
		''' </summary>
		Protected Overrides Function GetReaderForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlReader
			Dim objReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
			Dim objXmlDocument As New XmlDocument
            Try
				' On a load failure the stored response is emptied and the exception is rethrown.
				' Callers therefore see the error, and GetResponseXml does not show the previous
				' call's text.
				objXmlDocument.Load(objReader)
			Catch objException As Exception
				Me.m_sResponse = String.Empty
				Throw

			End Try
			
			'clean response
			Dim objStringWriter As New StringWriter
			' The indented copy only feeds GetResponseXml. The reader returned below is built from
			' InnerXml, not from this formatted text.
			Dim objXmlTextWriter As New XmlTextWriter(objStringWriter)
			objXmlTextWriter.Formatting = Formatting.Indented
            objXmlDocument.WriteTo(objXmlTextWriter)
            Me.m_sResponse = objStringWriter.ToString()
			objStringWriter.Close()
			objStringWriter.Dispose()
			objXmlTextWriter.Close()
            Dim szXmlInnerXml As String = objXmlDocument.InnerXml.ToString()
			If szXmlInnerXml IsNot Nothing AndAlso szXmlInnerXml.Length > 0 Then
				Dim szSearch As String = "</s:Header>"
				Dim iIndexStart As Integer = szXmlInnerXml.IndexOf("<s:Header>")
				Dim iIndexEnd As Integer = szXmlInnerXml.IndexOf(szSearch)
				' Example: for "<s:Envelope><s:Header><a/></s:Header><s:Body/>", the start is 12
				' and the end is 26, giving a length of 14. Adding the 11 characters of the
				' closing tag gives 25, so Remove(12, 25) cuts exactly
				' "<s:Header><a/></s:Header>".
				Dim iIndexLength As Integer = iIndexEnd - iIndexStart
				' Matching is on literal text, so only the first header written exactly as
				' "<s:Header>", with no attributes and the prefix "s", is removed. Any other form
				' passes through unchanged.
				If iIndexStart > -1 AndAlso iIndexEnd > -1 Then
					iIndexLength = iIndexLength + szSearch.Length
					szXmlInnerXml = szXmlInnerXml.Remove(iIndexStart, iIndexLength)
				End If
			End If
			' The base deserializer reads the header-stripped string instead of the original
			' response stream.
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
					' Unescaping makes markup that was sent as element text display as markup. The
					' result is meant for reading and may not reparse as the XML that was sent.
					Return Me.m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
				Else
					Return String.Empty
				End If
			End Get
		End Property
		
		''' <summary>
		''' A request that is not an HttpWebRequest is returned untouched, with none of the options
		''' below applied.
		''' </summary>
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
					' A failing Headers.Add is swallowed, so the request is still sent, just
					' without the Authorization header.
					Try
						' The value goes after "Basic " as given, so it must already be
						' Base64-encoded. An empty string or Nothing sends no Authorization
						' header.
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
						' A ServicePoint is shared by all requests to the same host and scheme in
						' the process, so this limit also applies to other clients calling that
						' endpoint.
						Me.m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
					End If
					
					'Throttle outside connection threshold
					If Me.m_objSerivePoint.CurrentConnections = Me.ConnectionLimit Then
						' Sleep(0) only yields the rest of the thread's time slice once. It does
						' not wait for a connection to free, and it runs only when the count
						' equals the limit exactly.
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
		
		''' <summary>
		''' Setting MaxIdleTime to 100 ms lets idle connections on that service point close soon
		''' after use. Nothing changes when no request has been made yet or no connections are open.
		''' </summary>
		Public Sub KillConnections()
			If (Not (Me.m_objSerivePoint Is Nothing)) AndAlso _
				(Me.m_objSerivePoint.CurrentConnections > 0) Then
				Me.m_objSerivePoint.MaxIdleTime = 100
			End If
		End Sub
		
		Protected Overrides Sub Dispose(ByVal disposing As Boolean)
			MyBase.Dispose(disposing)
		End Sub
		
		''' <summary>
		''' Read on each GetWebRequest, so a change applies from the next call onward. The
		''' constructor sets it to True.
		''' </summary>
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
		
		''' <summary>
		''' Stored as given and sent after "Basic " on the next request.
		''' </summary>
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
		''' Keep-alive starts on. Chunking starts off, the auth value starts empty and the
		''' connection limit starts at 6, all from the field initializers.
		''' </summary>
		Public Sub New()
			MyBase.New()
			'Set Defaults !!
			Me.m_bKeepAlive = True
		End Sub
	End Class
End Class
End Namespace
