' Exposes five loyalty operations of a SOAP client and keeps a readable copy of the XML sent and
' received by the most recent one. The outer class creates one nested service in its constructor
' and passes every property and operation through to it. After Dispose, the properties return
' empty, zero or False defaults, but the operations throw. Inside the nested class, each call runs
' GetWebRequest to configure the HTTP request, then GetWriterForMessage to capture the outgoing
' message and add queued headers. GetReaderForMessage then buffers the reply, stores an indented
' copy and hands the proxy a reader with the SOAP header removed.
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Net
Imports System.IO

Namespace SoapApis
    Public Class cSydeDexSoapRequests

        ''' <summary>
        ''' Set in the constructor and cleared only by Dispose; all property members test it, but
        ''' the operation methods do not.
        ''' </summary>
        Private m_objService As cSydeDexService = Nothing

        Public Sub New()
            m_objService = New cSydeDexService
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
        ''' Stops the call in progress; exceptions from the abort are discarded, so a failed abort
        ''' is silent.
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
        ''' Only lowers the idle timeout on the service point of the latest request; connections
        ''' then close once they sit idle, not immediately.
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

        ''' <summary>
        ''' Passed to the nested service and sent as the Authorization header on the next request
        ''' built; a setter exception is swallowed and the old value remains.
        ''' </summary>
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
        ''' Base client timeout in milliseconds; returns 0 once disposed, and an invalid value that
        ''' makes the setter throw is ignored.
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

        ''' <summary>
        ''' Defaults to True from the nested constructor; the value is copied onto each
        ''' HttpWebRequest as it is created.
        ''' </summary>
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
        ''' Describes the message written most recently; because the outgoing writer is replaced per
        ''' message, earlier requests are not kept.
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
        ''' Holds the last response in indented form. A load failure resets it to empty, while a
        ''' request that fails before any reply leaves the previous call's text in place.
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
        ''' Disposes the service once and clears the field; repeated calls are no-ops, and
        ''' afterwards the properties return defaults.
        ''' </summary>
        Public Sub Dispose()
            If (Not m_objService Is Nothing) Then
                m_objService.Dispose()
                m_objService = Nothing
            End If
        End Sub

        ' Methods
        Public Function CancelSaleV1(tokenPassword As String, transRef As String, schemaRef As String, offlineFlag As String, siteNumber As String, terminalNumber As String, transactionDateTime As String, transactionNumber As String) As XmlNode
            ' Like every operation here, this forwards its string arguments unchanged and in
            ' order, and returns the XmlNode from the proxy; without a Nothing check it throws
            ' NullReferenceException after Dispose.
            Return m_objService.CancelSaleV1(tokenPassword, transRef, schemaRef, offlineFlag, siteNumber, terminalNumber, transactionDateTime, transactionNumber)
        End Function
        ''' <summary>
        ''' Each operation overwrites both the request and response captures, so read GetRequestXml
        ''' and GetResponseXml before starting the next one.
        ''' </summary>
        Public Function CommitPendingSaleV1(tokenPassword As String, transRef As String, schemaRef As String, cardNumber As String, siteNumber As String, terminalNumber As String, staffNumber As String, transactionDateTime As String, transactionNumber As String) As XmlNode
            Return m_objService.CommitPendingSaleV1(tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber)
        End Function
        ''' <summary>
        ''' All 23 values, including amounts and basket fields, are passed as strings with no
        ''' formatting or validation in this wrapper, so the caller must supply them in the form the
        ''' service expects.
        ''' </summary>
        Public Function ProcessSaleV1(tokenPassword As String, transRef As String, schemaRef As String, simulate As String, offlineFlag As String, cardNumber As String, siteNumber As String, terminalNumber As String, staffNumber As String, transactionDateTime As String, transactionNumber As String, totalSpend As String, totalSalesTax As String, grossBasketValue As String, loyaltyCardEntrySource As String, paymentType As String, discountValue As String, vouchers As String, pointsToRedeem As String, basket1 As String, basket2 As String, basket3 As String, basket4 As String) As XmlNode
            Return m_objService.ProcessSaleV1(tokenPassword, transRef, schemaRef, simulate, offlineFlag, cardNumber, siteNumber, terminalNumber, staffNumber, transactionDateTime, transactionNumber, totalSpend, totalSalesTax, grossBasketValue, loyaltyCardEntrySource, paymentType, discountValue, vouchers, pointsToRedeem, basket1, basket2, basket3, basket4)
        End Function
        ''' <summary>
        ''' The parameter order differs from the other operations (transactionNumber before
        ''' transactionDateTime, and staffNumber and cardNumber near the end). Since arguments are
        ''' passed positionally, mixing them up sends wrong values without any error.
        ''' </summary>
        Public Function RedeemRewardV1(tokenPassword As String, transRef As String, schemaRef As String, siteNumber As String, terminalNumber As String, transactionNumber As String, transactionDateTime As String, staffNumber As String, cardNumber As String, voucherNumber As String) As XmlNode
            Return m_objService.RedeemRewardV1(tokenPassword, transRef, schemaRef, siteNumber, terminalNumber, transactionNumber, transactionDateTime, staffNumber, cardNumber, voucherNumber)
        End Function
        ''' <summary>
        ''' Takes no staffNumber or transactionNumber, unlike the sale operations; the returned node
        ''' is whatever the proxy produced from the header-stripped reply.
        ''' </summary>
        Public Function GetMemberV1(tokenPassword As String, transRef As String, schemaRef As String, cardNumber As String, siteNumber As String, terminalNumber As String, transactionDateTime As String) As XmlNode
            Return m_objService.GetMemberV1(tokenPassword, transRef, schemaRef, cardNumber, siteNumber, terminalNumber, transactionDateTime)
        End Function

        ''' <summary>
        ''' Subclass that customizes request creation and message reading and writing; per-instance
        ''' fields carry the connection settings and the captures of the last exchange.
        ''' </summary>
        Public Class cSydeDexService
            Inherits Global.SoapApis.SydeDexLoyaltyService.StandardLoyaltyWS

            Private m_bKeepAlive As Boolean
            ''' <summary>
            ''' Maximum connections set on the host's ServicePoint per request; 0 or a negative
            ''' value disables both the limit update and the yield check.
            ''' </summary>
            Private m_iConnectionLimit As Integer = 6
            Private m_bSendChunked As Boolean
            Private m_szAuthHeader As String = String.Empty
            ''' <summary>
            ''' Replaced on each request and read by KillConnections; stays Nothing until the first
            ''' HTTP request is built.
            ''' </summary>
            Private m_objSerivePoint As ServicePoint
            Private m_objXmlWriter As XmlWriterSpy
            Private m_sResponse As String = String.Empty

            ''' <summary>
            ''' Survives from call to call until ClearHeaders runs; every queued string is handed to
            ''' the writer for each new message.
            ''' </summary>
            Private m_arrHeaders As New ArrayList
            Public Sub ClearHeaders()
                m_arrHeaders.Clear()
            End Sub
            Public Sub AddHeader(ByVal szHeader As String)
                m_arrHeaders.Add(szHeader)
            End Sub

            Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter
                ' The spy wraps the base writer for this message only, so the captured request
                ' text is reset whenever a new message is serialized.
                m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

                For Each szHeader As String In m_arrHeaders
                    m_objXmlWriter.AddHeader(szHeader)
                Next

                Return m_objXmlWriter
            End Function

            ''' <summary>
            ''' The whole response is loaded into memory first so that a copy can be captured before
            ''' the proxy deserializes it. If loading throws, GetResponseXml returns an empty
            ''' string and the load error is passed on to the caller.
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

                ' Serializes the loaded document with indentation into m_sResponse, so the stored
                ' copy may differ in whitespace from the wire and still includes the header.
                Dim objStringWriter As New StringWriter
                Dim objXmlWriter As New XmlTextWriter(objStringWriter)
                objXmlWriter.Formatting = Formatting.Indented
                objXmlDoc.WriteTo(objXmlWriter)
                m_sResponse = objStringWriter.ToString
                objStringWriter.Close()
                objStringWriter.Dispose()
                objXmlWriter.Close()

                ' Removes from the first "<s:Header>" to the end of the first "</s:Header>". For
                ' an opening tag at 25 and a closing tag at 70, iTotal becomes 45 + 11 = 56,
                ' deleting indexes 25 to 80. Only the s: prefix is recognized, and a self-closing
                ' <s:Header/> is not removed.
                Dim szXml As String = objXmlDoc.InnerXml.ToString
                If (Not szXml Is Nothing AndAlso szXml.Length > 0) Then
                    Dim szRemove As String = "</s:Header>"
                    Dim iStart As Integer = szXml.IndexOf("<s:Header>")
                    Dim iEnd As Integer = szXml.IndexOf(szRemove)
                    Dim iTotal As Integer = iEnd - iStart

                    ' If either tag is missing, the text passes to the proxy unchanged.
                    If (iStart > -1 AndAlso iEnd > -1) Then
                        iTotal = iTotal + szRemove.Length
                        szXml = szXml.Remove(iStart, iTotal)
                    End If

                End If

                ' The original network reader has been fully consumed by Load, so the proxy
                ' deserializes from this in-memory string instead.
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
                        ' Unescaping &lt; and &gt; makes embedded markup readable, but the result
                        ' may no longer parse as XML if any value contained escaped brackets.
                        Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                    End If
                End Get
            End Property

            Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest

                Dim oRequest As WebRequest = MyBase.GetWebRequest(uri)

                ' Only HttpWebRequest instances are configured; other request types are returned
                ' as produced by the base class.
                If (Not oRequest Is Nothing AndAlso TypeOf (oRequest) Is HttpWebRequest) Then
                    CType(oRequest, HttpWebRequest).KeepAlive = m_bKeepAlive
                    CType(oRequest, HttpWebRequest).SendChunked = m_bSendChunked

                    If (Not String.IsNullOrEmpty(m_szAuthHeader)) Then
                        Try
                            ' The header value is "Basic " followed by the stored string
                            ' unchanged, so the stored string must already be the full credential;
                            ' any exception from Add is dropped and the call proceeds
                            ' unauthenticated.
                            CType(oRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                        Catch ex As Exception

                        End Try
                    End If

                    ' Service points are shared per host across the process, so the limit written
                    ' here applies to every client talking to the same endpoint.
                    m_objSerivePoint = CType(oRequest, HttpWebRequest).ServicePoint
                    If (Me.ConnectionLimit > 0 AndAlso Not m_objSerivePoint Is Nothing) Then
                        If (m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit) Then
                            m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
                        End If
                        ' Yields the remainder of the time slice only when the open connection
                        ' count equals the limit exactly (6 of 6 by default); at 5 or 7 nothing
                        ' happens, and it never blocks.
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

            Public Sub KillConnections()
                If (Not m_objSerivePoint Is Nothing) Then
                    ' A 100 ms idle timeout makes pooled connections to this host close shortly
                    ' after they become idle; nothing is changed when no connections are open.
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
                ' Keep-alive is enabled by default, while chunked sending stays off and the empty
                ' AuthHeader means no Authorization header is added.
                m_bKeepAlive = True
            End Sub

        End Class

    End Class
End Namespace
