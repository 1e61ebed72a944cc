' Wraps a generated SOAP client for the tab service so that callers get simple settings and
' call-through methods, while a nested subclass hooks into the request and response pipeline. The
' outer class owns one cEposTabService, created in its constructor. Each property checks it for
' Nothing and falls back to an empty or default value, which matters after Dispose clears it. The
' subclass applies keep-alive, chunking, a Basic Authorization header and a connection limit to
' each outgoing HttpWebRequest. It wraps the message writer so the sent XML can be read back, and
' it buffers the reply so that an indented copy is kept and the s:Header block is cut out before
' the base class parses it. GetRequestXml and GetResponseXml therefore show only the most recent
' call.
Imports System.Web.Services.Protocols
Imports System.Net
Imports System.IO
Imports System.Xml
Imports SoapApis.EposTabService

Namespace SoapApis
Public Class cEposTabSoapRequests

    ''' <summary>
    ''' Set in the constructor and reset to Nothing only by Dispose. After that the properties
    ''' return defaults, but the service calls further down have no such guard.
    ''' </summary>
    Private m_objService As cEposTabService = Nothing

    Public Sub New()
        Me.m_objService = New cEposTabService
    End Sub

    Public Property Url() As String
        Get
            If (Me.m_objService Is Nothing) Then
                Return String.Empty
            Else
                Return Me.m_objService.Url
            End If
        End Get
        Set(ByVal Value As String)
            If (Not (Me.m_objService Is Nothing)) Then
                Me.m_objService.Url = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exceptions raised while cancelling are swallowed, so Abort can be called whatever state the
    ''' request is in.
    ''' </summary>
    Public Sub Abort()
        If (Not (Me.m_objService Is Nothing)) Then
            Try
                Me.m_objService.Abort()
            Catch ex As Exception
                ' squash...
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only shortens the idle time of the service point used by the last request, so it has no
    ''' effect before any request has been sent.
    ''' </summary>
    Public Sub KillConnections()
        If (Not (Me.m_objService Is Nothing)) Then
            Me.m_objService.KillConnections()
        End If
    End Sub

    Public Property UserAgent() As String
        Get
            If (Me.m_objService Is Nothing) Then
                Return String.Empty
            Else
                Return Me.m_objService.UserAgent
            End If
        End Get
        Set(ByVal Value As String)
            If (Not (Me.m_objService Is Nothing)) Then
                Try
                    Me.m_objService.UserAgent = Value
                Catch ex As Exception
                    ' squash...
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' The value is sent as it stands after "Basic " in the Authorization header, so the caller
    ''' must supply the already-encoded credentials; an empty or null value sends no header at all.
    ''' </summary>
    Public Property AuthHeader() As String
        Get
            If (Me.m_objService Is Nothing) Then
                Return String.Empty
            Else
                Return Me.m_objService.AuthHeader
            End If
        End Get
        Set(ByVal Value As String)
            If (Not (Me.m_objService Is Nothing)) Then
                Try
                    Me.m_objService.AuthHeader = Value
                Catch ex As Exception
                    ' squash...
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads 0 once the service has been disposed, and setter exceptions are swallowed and never
    ''' reach the caller.
    ''' </summary>
    Public Property Timeout() As Integer
        Get
            If (Me.m_objService Is Nothing) Then
                Return 0
            Else
                Return Me.m_objService.Timeout
            End If
        End Get
        Set(ByVal Value As Integer)
            If (Not (Me.m_objService Is Nothing)) Then
                Try
                    Me.m_objService.Timeout = Value
                Catch ex As Exception
                    ' squash...
                End Try
            End If
        End Set
    End Property

    Public Property SendChunked() As Boolean
        Get
            If (Me.m_objService Is Nothing) Then
                Return False
            Else
                Return Me.m_objService.SendChunked
            End If
        End Get
        Set(ByVal Value As Boolean)
            If (Not (Me.m_objService Is Nothing)) Then
                Me.m_objService.SendChunked = Value
            End If
        End Set
    End Property

    Public Property KeepAliveService() As Boolean
        Get
            If (Me.m_objService Is Nothing) Then
                Return False
            Else
                Return Me.m_objService.KeepAliveService
            End If

        End Get
        Set(ByVal Value As Boolean)
            If (Not (Me.m_objService Is Nothing)) Then
                Me.m_objService.KeepAliveService = Value
            End If
        End Set
    End Property

    Public Property Proxy() As IWebProxy
        Get
            If (Me.m_objService Is Nothing) Then
                Return Nothing
            Else
                Return Me.m_objService.Proxy
            End If
        End Get
        Set(ByVal Value As IWebProxy)
            If (Not (Me.m_objService Is Nothing)) Then
                Try
                    Me.m_objService.Proxy = Value
                Catch ex As Exception
                    ' squash...
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Request XML of the latest call as captured by the writer spy; empty before the first call
    ''' and after Dispose.
    ''' </summary>
    Public ReadOnly Property GetRequestXml() As String
        Get
            If (Me.m_objService Is Nothing) Then
                Return String.Empty
            Else
                Return Me.m_objService.GetRequestXml
            End If
        End Get
    End Property

    Public ReadOnly Property GetResponseXml() As String
        Get
            If (Me.m_objService Is Nothing) Then
                Return String.Empty
            Else
                Return Me.m_objService.GetResponseXml
            End If
        End Get
    End Property

    ''' <summary>
    ''' Clearing the field after disposing makes a second Dispose do nothing and turns the
    ''' properties into reads that return defaults.
    ''' </summary>
    Public Sub Dispose()
        If (Not (Me.m_objService Is Nothing)) Then
            Me.m_objService.Dispose()
            Me.m_objService = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The service calls pass straight through with no Nothing check, so they must only be made
    ''' before Dispose; each one replaces the captured request and response XML.
    ''' </summary>
    Public Function ServiceTest(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer) As cServiceTestResult
        Return Me.m_objService.ServiceTest(szToken, szLocation, iTerminalNo)
    End Function

    Public Function TabStored(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTabID As Long, ByVal iTransType As Integer, ByVal lTransOffset As Long, _
        ByVal szTransGUID As String, ByVal dValue As Double, ByVal bFinalized As Boolean, ByVal lFinalMedia As Long, ByVal bUserPressedMedia As Boolean, ByVal lClerkID As Long, ByVal szClerkName As String, ByVal iTransSaleType As Integer) As cLinkTabResult
        Return Me.m_objService.TabStored(szToken, szLocation, iTerminalNo, lTabID, iTransType, lTransOffset, szTransGUID, dValue, bFinalized, lFinalMedia, bUserPressedMedia, lClerkID, szClerkName, iTransSaleType)
    End Function

    Public Function GetNewTabs(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal bAll As Boolean, ByVal szTabRef As String) As cGetNewTabsResult
        Return Me.m_objService.GetNewTabs(szToken, szLocation, iTerminalNo, bAll, szTabRef)
    End Function

    Public Function CheckRequests(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal iWaitSeconds As Integer, ByVal szLastPosError As String, ByVal szPOSGuid As String) As cCheckRequestsResult
        Return Me.m_objService.CheckRequests(szToken, szLocation, iTerminalNo, iWaitSeconds, szLastPosError, szPOSGuid)
    End Function

    Public Function PostRequestResponse(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal objTransaction As cRequestTransactionResult, ByVal szRequestGUID As String) As cPostRequestResponseResult
        Return Me.m_objService.PostRequestResponse(szToken, szLocation, iTerminalNo, objTransaction, szRequestGUID)
    End Function

    Public Function LinkTab(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lTabID As Long, ByVal iTransType As Integer, ByVal lTransOffset As Long, _
    ByVal szTransGUID As String) As cLinkTabResult
        Return m_objService.LinkTab(szToken, szLocation, iTerminalNo, lTabID, _
            iTransType, lTransOffset, szTransGUID)
    End Function

    Public Function UnLinkTab(ByVal szToken As String, ByVal szLocation As String, ByVal iTillNo As Integer, ByVal lTabID As Long) As cAddTabResult
        Return m_objService.UnLinkTab(szToken, szLocation, iTillNo, lTabID)
    End Function

#Region "Workings"

    Public Class cEposTabService
        Inherits Global.SoapApis.EposTabService.EposTabService
        ''' <summary>
        ''' Set to True by the constructor and copied onto each HttpWebRequest in GetWebRequest.
        ''' </summary>
        Private m_bKeepAlive As Boolean
        ''' <summary>
        ''' Applied to the ServicePoint on each request when it is above zero; zero or a negative
        ''' value leaves the point's own limit untouched.
        ''' </summary>
        Private m_iConnectionLimit As Integer = 6
        Private m_bSendChunked As Boolean
        Private m_szAuthHeader As String = String.Empty
        Private m_objSerivePoint As System.Net.ServicePoint
        Private m_objXmlWriter As XmlWriterSpy
        Private m_sResponse As String = String.Empty
        ''' <summary>
        ''' Raw header strings that persist across calls until ClearHeaders; each one is handed to
        ''' the writer of every later request.
        ''' </summary>
        Private m_arrHeaders As New ArrayList

        Public Sub ClearHeaders()
            Me.m_arrHeaders.Clear()
        End Sub

        Public Sub AddHeader(ByVal szHeader As String)
            Me.m_arrHeaders.Add(szHeader)
        End Sub

        Protected Overrides Function GetWriterForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As XmlWriter
            ' A new spy is made for every message, so the captured request XML is replaced on each
            ' call, not accumulated.
            Me.m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))
            Dim o As Object
            ' Add any headers
            For Each o In Me.m_arrHeaders
                Dim szHeader As String = CStr(o)
                m_objXmlWriter.AddHeader(szHeader)
            Next
            Return m_objXmlWriter
        End Function

        Protected Overrides Function GetReaderForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As XmlReader

            ' The whole response is read into memory here, so the reader handed back works over a
            ' string, not the network stream. If loading fails, the logged copy is cleared and the
            ' load error is passed on to the caller.
            Dim objXmlReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
            Dim objDoc As New XmlDocument()
            Try
                objDoc.Load(objXmlReader)
            Catch objException As Exception
                ' Clearing here keeps GetResponseXml from showing the previous call's reply after
                ' a failed parse.
                m_sResponse = String.Empty
                Throw
            End Try

            Dim objStringWriter As New StringWriter()
            Dim objXmlTextWriter As New XmlTextWriter(objStringWriter)
            ' The indented copy serves only GetResponseXml; the reader returned below is built
            ' from the unindented InnerXml.
            objXmlTextWriter.Formatting = Formatting.Indented
            objDoc.WriteTo(objXmlTextWriter)
            m_sResponse = objStringWriter.ToString
            objStringWriter.Close()
            objStringWriter.Dispose()
            objXmlTextWriter.Close()

            ' Header stripping works on the text: the first "<s:Header>" up to and including the
            ' first "</s:Header>" is removed. For example, with iStart 10 and iEnd 30, iLen
            ' becomes 20 plus the 11 characters of the end tag, so 31 characters are cut from
            ' index 10. A header that uses another prefix or carries attributes is not matched and
            ' passes through unchanged.
            Dim sWork As String = objDoc.InnerXml.ToString
            If (Not (sWork Is Nothing)) AndAlso (sWork.Length > 0) Then
                Dim sEnd As String = "</s:Header>"

                Dim iStart As Integer = sWork.IndexOf("<s:Header>")
                Dim iEnd As Integer = sWork.IndexOf(sEnd)
                Dim iLen As Integer = iEnd - iStart

                If (iStart > -1) AndAlso (iEnd > -1) Then
                    iLen += sEnd.Length
                    sWork = sWork.Remove(iStart, iLen)
                End If
            End If

            Dim objStringReader As New StringReader(sWork)
            Dim objTextReader As XmlReader = XmlReader.Create(objStringReader)
            Return objTextReader

        End Function

        Public ReadOnly Property GetResponseXml() As String
            Get
                If (Me.m_sResponse Is Nothing) Then
                    Return String.Empty
                Else
                    Return Me.m_sResponse
                End If
            End Get
        End Property

        Public ReadOnly Property GetRequestXml() As String
            Get
                If (Me.m_objXmlWriter Is Nothing) Then
                    Return String.Empty
                Else
                    ' Escaped angle brackets are turned back into characters so that embedded XML
                    ' reads as markup; the result is meant for display and may no longer parse as
                    ' XML.
                    Return Me.m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End If
            End Get
        End Property

        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
            Dim request As WebRequest = MyBase.GetWebRequest(uri)

            ' Settings are applied only when the request is exactly HttpWebRequest, not a
            ' subclass; any other request type is returned untouched.
            If (Not (request Is Nothing)) AndAlso (request.GetType Is GetType(System.Net.HttpWebRequest)) Then

                CType(request, HttpWebRequest).KeepAlive = Me.m_bKeepAlive
                CType(request, HttpWebRequest).SendChunked = Me.m_bSendChunked

                If (Not String.IsNullOrEmpty(Me.m_szAuthHeader)) Then
                    Try
                        ' A failure to add the header is swallowed, so the request goes out
                        ' without Authorization instead of failing.
                        CType(request, HttpWebRequest).Headers.Add("Authorization", "Basic " & Me.m_szAuthHeader)
                    Catch ex As Exception
                        ' squash
                    End Try
                End If

                ' Kept so that KillConnections can reach the same point later. ServicePoints are
                ' shared by requests to the same host, so the limit set below affects all of them.
                Me.m_objSerivePoint = CType(request, HttpWebRequest).ServicePoint

                If (Me.ConnectionLimit > 0) AndAlso (Not (Me.m_objSerivePoint Is Nothing)) Then
                    If (Me.m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit) Then
                        Me.m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
                    End If
                    ' When the limit is already reached, the thread only yields its time slice; it
                    ' does not wait for a connection to free up.
                    If (Me.m_objSerivePoint.CurrentConnections = Me.ConnectionLimit) Then
                        System.Threading.Thread.Sleep(0)
                    End If
                End If

            End If

            Return request

        End Function
        ''' <summary>
        ''' Passes through unchanged; the response body is handled in GetReaderForMessage.
        ''' </summary>
        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
            Return MyBase.GetWebResponse(request)
        End Function

        Public Sub KillConnections()
            If (Not (Me.m_objSerivePoint Is Nothing)) Then
                If (Me.m_objSerivePoint.CurrentConnections > 0) Then
                    ' Connections on this point are closed once they have been idle for 100
                    ' milliseconds; nothing changes when none are open.
                    Me.m_objSerivePoint.MaxIdleTime = 100
                End If
            End If
        End Sub

        ''' <summary>
        ''' Adds nothing to the base disposal; the captured XML and headers stay in the fields.
        ''' </summary>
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
            Set(ByVal Value As String)
                Me.m_szAuthHeader = Value
            End Set
        End Property

        ''' <summary>
        ''' Keep-alive defaults on, while SendChunked stays False and the auth header stays empty
        ''' unless they are set.
        ''' </summary>
        Public Sub New()
            Me.m_bKeepAlive = True
        End Sub

    End Class

#End Region

End Class
End Namespace
