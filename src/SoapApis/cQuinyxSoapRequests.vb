' Wraps a generated SOAP client proxy so callers can make two service calls, tune the HTTP
' connection and read back the raw request and response XML. The nested cQuinyxService subclass
' hooks the proxy's writer, reader and web-request steps: outgoing messages pass through an
' XmlWriterSpy given the queued header strings, and incoming messages are loaded into a document,
' saved as indented text, then handed on with the first s:Header element cut out. The outer class
' builds one service instance in its constructor and forwards each property and call to it,
' returning defaults once it is gone. Dispose must come last, because wsdlPunch and
' wsdlGetTimePunches use the instance without a null check.
#Region "Imports"

Imports System
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Collections
Imports System.Threading
Imports System.Net
Imports System.Xml
Imports System.IO

Imports SoapApis.QuinyxWebService

#End Region

Namespace SoapApis
    Public Class cQuinyxSoapRequests

#Region "Variables"

#Region "Properties & Accessors"

        ''' <summary>
        ''' The connection settings below are only stored in fields; GetWebRequest applies them to
        ''' each new HttpWebRequest, so a change takes effect on the next call.
        ''' </summary>
        Public Class cQuinyxService
            Inherits QuinyxWebService.FlexForce

#Region "Override Functions"

            ' Inserts additional header data to every request.
            Private m_arrHeaders As New ArrayList
            ''' <summary>
            ''' Headers persist across requests until cleared; each request's writer receives every
            ''' stored header in insertion order, and a duplicate is added twice.
            ''' </summary>
            Public Sub ClearHeaders()
                m_arrHeaders.Clear()
            End Sub
            Public Sub AddHeader(ByVal szHeader As String)
                m_arrHeaders.Add(szHeader)
            End Sub

            Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlWriter
                ' A new spy is created per outgoing message and replaces the previous one, so
                ' GetRequestXml reflects only the latest request.
                m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))
                For Each szHeader As String In m_arrHeaders
                    m_objXmlWriter.AddHeader(szHeader)
                Next
                Return m_objXmlWriter
            End Function
            Protected Overrides Function GetReaderForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlReader
                Dim objXmlReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
                Dim objXmlDoc As New XmlDocument
                Try
                    ' If loading fails, the load error is passed on to the caller.
                    objXmlDoc.Load(objXmlReader)
                Catch ex As Exception
                    ' Clearing the stored text keeps GetResponseXml from showing an earlier
                    ' message after a failed load; Throw rethrows the original exception
                    ' unchanged.
                    m_sResponse = String.Empty
                    Throw
                End Try

                ' Make Response Xml Pretty
                Dim objStringWriter As New StringWriter
                ' The indented copy is kept only for GetResponseXml; the proxy deserializes from
                ' the unindented InnerXml below.
                Dim objXmlTextWriter As New XmlTextWriter(objStringWriter)
                objXmlTextWriter.Formatting = Formatting.Indented
                objXmlDoc.WriteTo(objXmlTextWriter)
                m_sResponse = objStringWriter.ToString()
                objStringWriter.Close()
                objStringWriter.Dispose()
                objXmlTextWriter.Close()

                ' Remove tags from stream
                Dim szXml As String = objXmlDoc.InnerXml.ToString()
                If (Not szXml Is Nothing) Then
                    If (szXml.Length > 0) Then
                        Dim szToFind As String = "</s:Header>"
                        ' Matching is literal on the "s" prefix, so a header with attributes,
                        ' another prefix or a self-closing form is left in place. Example: for
                        ' "<s:Envelope><s:Header>x</s:Header><s:Body/>" the start is 12 and the
                        ' end 23, giving length 11, plus 11 for the closing tag is 22, which
                        ' removes exactly "<s:Header>x</s:Header>".
                        Dim iIdxStart As Integer = szXml.IndexOf("<s:Header>")
                        Dim iIdxEnd As Integer = szXml.IndexOf(szToFind)
                        Dim iLength As Integer = iIdxEnd - iIdxStart
                        ' The length is only used when both tags were found; if either is missing
                        ' the XML passes through unchanged.
                        If iIdxStart > -1 AndAlso iIdxEnd > -1 Then
                            iLength += szToFind.Length
                            szXml = szXml.Remove(iIdxStart, iLength)
                        End If
                    End If
                End If
                ' The base reader has already been consumed by Load, so a fresh reader over the
                ' edited string is what the proxy reads.
                Return XmlReader.Create(New StringReader(szXml))
            End Function
            Private m_objXmlWriter As XmlWriterSpy
            Public ReadOnly Property GetResponseXml() As String
                Get
                    ' Never returns Nothing, so callers can use the result directly.
                    If m_sResponse Is Nothing Then Return String.Empty
                    Return m_sResponse
                End Get
            End Property
            Public ReadOnly Property GetRequestXml() As String
                Get
                    If m_objXmlWriter Is Nothing Then Return String.Empty
                    ' Turns the escaped forms of > and < back into plain characters for display,
                    ' including any that belonged to escaped element values.
                    Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End Get
            End Property
            Private m_sResponse As String = String.Empty

            ''' <summary>
            ''' Runs once per request before it is sent; non-HTTP requests are returned with none of
            ''' these settings applied.
            ''' </summary>
            Protected Overrides Function GetWebRequest(ByVal uri As Uri) As System.Net.WebRequest
                Dim objWebRequest As WebRequest = MyBase.GetWebRequest(uri)
                If Not objWebRequest Is Nothing Then
                    If TypeOf (objWebRequest) Is HttpWebRequest Then
                        CType(objWebRequest, HttpWebRequest).KeepAlive = m_bKeepAlive
                        CType(objWebRequest, HttpWebRequest).SendChunked = m_bSendChunked
                        If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                            Try
                                ' The stored value is appended after "Basic " as given, with no
                                ' encoding here; if adding the header throws, the request is sent
                                ' without it.
                                CType(objWebRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " & Me.m_szAuthHeader)
                            Catch ex As Exception
                            End Try
                        End If
                        ' The service point is kept so KillConnections can reach it after the
                        ' call; it reflects the most recent request only.
                        m_objSerivePoint = CType(objWebRequest, HttpWebRequest).ServicePoint
                        ' A limit of zero or below leaves the service point's own limit alone; the
                        ' default is 6.
                        If (ConnectionLimit > 0) Then
                            If Not m_objSerivePoint Is Nothing Then
                                If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then
                                    m_objSerivePoint.ConnectionLimit = ConnectionLimit
                                End If
                                If m_objSerivePoint.CurrentConnections = ConnectionLimit Then
                                    ' Sleep(0) only yields the rest of the thread's time slice
                                    ' once, then the request is returned regardless.
                                    Thread.Sleep(0)
                                End If
                            End If
                        End If
                    End If
                End If
                Return objWebRequest
            End Function
            Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
                Return MyBase.GetWebResponse(request)
            End Function
            Private m_objSerivePoint As ServicePoint
            ''' <summary>
            ''' Before the first request there is no service point and nothing happens. With open
            ''' connections, MaxIdleTime of 100 milliseconds lets idle ones close shortly after.
            ''' </summary>
            Public Sub KillConnections()
                If (m_objSerivePoint Is Nothing = False) Then
                    If m_objSerivePoint.CurrentConnections > 0 Then
                        Me.m_objSerivePoint.MaxIdleTime = 100
                    End If
                End If
            End Sub
            Protected Overrides Sub Dispose(ByVal disposing As Boolean)
                MyBase.Dispose(disposing)
            End Sub

#End Region

            Public Property KeepAliveService() As Boolean
                Get
                    Return m_bKeepAlive
                End Get
                Set(ByVal value As Boolean)
                    m_bKeepAlive = value
                End Set
            End Property
            ''' <summary>
            ''' Keep-alive is on unless turned off before a request.
            ''' </summary>
            Private m_bKeepAlive As Boolean = True

            Public Property ConnectionLimit() As Integer
                Get
                    Return m_iConnectionLimit
                End Get
                Set(ByVal value As Integer)
                    m_iConnectionLimit = value
                End Set
            End Property
            Private m_iConnectionLimit As Integer = 6

            Public Property SendChunked() As Boolean
                Get
                    Return m_bSendChunked
                End Get
                Set(ByVal value As Boolean)
                    m_bSendChunked = value
                End Set
            End Property
            ''' <summary>
            ''' Defaults to False, so requests are not chunked unless set.
            ''' </summary>
            Private m_bSendChunked As Boolean

            Public Property AuthHeader() As String
                Get
                    Return m_szAuthHeader
                End Get
                Set(ByVal value As String)
                    m_szAuthHeader = value
                End Set
            End Property
            ''' <summary>
            ''' An empty value means no Authorization header is added.
            ''' </summary>
            Private m_szAuthHeader As String = String.Empty
        End Class

#End Region

#End Region

#Region "Properties & Accessors"

        ''' <summary>
        ''' After Dispose the getter returns an empty string and the setter is ignored.
        ''' </summary>
        Public Property Url() As String
            Get
                If Not m_objService Is Nothing Then
                    Return m_objService.Url
                End If
                Return String.Empty
            End Get
            Set(ByVal value As String)
                If Not m_objService Is Nothing Then
                    m_objService.Url = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Any exception from aborting is swallowed, so this can be called even when no request is
        ''' running.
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
            Set(ByVal value As String)
                If Not m_objService Is Nothing Then
                    Try
                        m_objService.UserAgent = value
                    Catch ex As Exception
                    End Try
                End If
            End Set
        End Property
        ''' <summary>
        ''' As with UserAgent, Timeout and Proxy, an exception from the setter is swallowed and the
        ''' previous value stays in effect.
        ''' </summary>
        Public Property AuthHeader() As String
            Get
                If Not m_objService Is Nothing Then
                    Return m_objService.AuthHeader
                End If
                Return String.Empty
            End Get
            Set(ByVal value As String)
                If Not m_objService Is Nothing Then
                    Try
                        m_objService.AuthHeader = value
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
                ' Zero here means the service has been disposed, not a zero timeout.
                Return 0
            End Get
            Set(ByVal value As Integer)
                If Not m_objService Is Nothing Then
                    Try
                        m_objService.Timeout = value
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
            Set(ByVal value As Boolean)
                If Not m_objService Is Nothing Then
                    m_objService.SendChunked = value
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
            Set(ByVal value As Boolean)
                If Not m_objService Is Nothing Then
                    m_objService.KeepAliveService = value
                End If
            End Set
        End Property
        Public Property Proxy() As IWebProxy
            Get
                If Not m_objService Is Nothing Then
                    Return m_objService.Proxy
                End If
                Return Nothing
            End Get
            Set(ByVal value As IWebProxy)
                If Not m_objService Is Nothing Then
                    Try
                        m_objService.Proxy = value
                    Catch ex As Exception
                    End Try
                End If
            End Set
        End Property
        ''' <summary>
        ''' Reflects only the most recent request, since each outgoing message replaces the captured
        ''' writer.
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
        Private m_objService As cQuinyxService = Nothing

#End Region

        ''' <summary>
        ''' The single service instance lives until Dispose; every forwarding member depends on it.
        ''' </summary>
        Public Sub New()
            m_objService = New cQuinyxService
        End Sub
        ''' <summary>
        ''' After this, the properties return their defaults, but the two service calls below would
        ''' fail with a null reference.
        ''' </summary>
        Public Sub Dispose()
            If Not m_objService Is Nothing Then
                m_objService.Dispose()
                m_objService = Nothing
            End If
        End Sub

        ' Interfaced Calls

        Public Function wsdlPunch(ByVal apiKey As System.String, _
                            ByVal badgeNumber As System.String, _
                            ByVal cardNumber As System.String, _
                            ByVal action As Integer, _
                            ByVal externalCostCentre As System.String, _
                            ByVal timestamp As System.String) _
                            As QuinyxWebService.PunchValidation

            ' The request and response text for this call become available through GetRequestXml
            ' and GetResponseXml once it returns.
            Return m_objService.wsdlPunch(apiKey, badgeNumber, cardNumber, action, externalCostCentre, timestamp)
        End Function
        Public Function wsdlGetTimePunches(ByVal apiKey As String, _
                    ByVal getTimePunchesRequest As QuinyxWebService.getTimePunchesRequest) _
                    As QuinyxWebService.GetTimePunchesResponse

            ' Same forwarding as wsdlPunch; a response that fails to parse clears the stored
            ' response text and rethrows.
            Return m_objService.wsdlGetTimePunches(apiKey, getTimePunchesRequest)
        End Function

    End Class
End Namespace
