Imports SoapApis.WebOrdersAPI
Imports System.Xml
Imports System.Web.Services.Protocols
Imports System.Web.Services
Imports System.ComponentModel
Imports System.Net
Imports System.IO
Imports System.Xml.Serialization
Imports System.Threading
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports Newtonsoft.Json

Namespace SoapApis

    ''' <summary>
    ''' Wraps one cWebOrdersAPIService instance. It forwards settings and web method calls to it,
    ''' and returns neutral values when the instance is Nothing.
    ''' </summary>
    Public Class cWebOrdersAPISoapRequests

#Region "Public Variables"
        ''' <summary>
        ''' This field is set in New and set to Nothing only by Dispose.
        ''' </summary>
        Private m_objService As cWebOrdersAPIService = Nothing
#End Region

#Region "Constructors"
        Public Sub New()

            m_objService = New cWebOrdersAPIService

        End Sub

#End Region

#Region "Properties"
        ''' <summary>
        ''' Like the other wrapper properties, reads return a default and writes are ignored once
        ''' Dispose has run.
        ''' </summary>
        Public Property Url() As String
            Get
                If m_objService Is Nothing = False Then
                    Return m_objService.Url
                Else
                    Return String.Empty
                End If
            End Get
            Set(ByVal Value As String)
                If m_objService Is Nothing = False Then
                    m_objService.Url = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Any error from the underlying Abort is swallowed, so this call never throws.
        ''' </summary>
        Public Sub Abort()
            If m_objService Is Nothing = False Then
                Try
                    m_objService.Abort()
                Catch ex As Exception

                End Try
            End If
        End Sub

        ''' <summary>
        ''' Unlike Abort, this does not catch errors from the inner call.
        ''' </summary>
        Public Sub KillConnections()
            If m_objService Is Nothing = False Then
                m_objService.KillConnections()
            End If
        End Sub

        Public Property UserAgent() As String
            Get
                If m_objService Is Nothing = False Then

                    Return m_objService.UserAgent

                Else

                    Return String.Empty

                End If
            End Get
            Set(ByVal Value As String)
                If m_objService Is Nothing = False Then
                    Try
                        m_objService.UserAgent = Value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' The value is stored without the "Basic " prefix. The inner class adds the prefix when it
        ''' builds each request, so MakeAuthHeader output fits here as is.
        ''' </summary>
        Public Property AuthHeader() As String
            Get
                If m_objService Is Nothing = False Then

                    Return m_objService.AuthHeader

                Else

                    Return String.Empty

                End If
            End Get
            Set(ByVal Value As String)
                If m_objService Is Nothing = False Then
                    Try
                        m_objService.AuthHeader = Value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Forwards to the inner service's Timeout. Any units or limits come from that base class,
        ''' and an error on setting it is ignored.
        ''' </summary>
        Public Property Timeout() As Integer
            Get
                If m_objService Is Nothing = False Then
                    Return m_objService.Timeout
                Else
                    Return 0
                End If
            End Get
            Set(ByVal Value As Integer)
                If m_objService Is Nothing = False Then
                    Try
                        m_objService.Timeout = Value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        Public Property SendChunked() As Boolean
            Get
                If m_objService Is Nothing = False Then
                    Return m_objService.SendChunked
                Else
                    Return False
                End If
            End Get
            Set(ByVal Value As Boolean)
                If m_objService Is Nothing = False Then
                    m_objService.SendChunked = Value
                End If
            End Set
        End Property

        Public Property KeepAliveService() As Boolean
            Get
                If m_objService Is Nothing = False Then
                    Return m_objService.KeepAliveService
                Else
                    Return False
                End If
            End Get
            Set(ByVal Value As Boolean)
                If m_objService Is Nothing = False Then
                    m_objService.KeepAliveService = Value
                End If
            End Set
        End Property

        Public Property Proxy() As System.Net.IWebProxy
            Get
                If m_objService Is Nothing = False Then
                    Return m_objService.Proxy
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal Value As System.Net.IWebProxy)
                If m_objService Is Nothing = False Then
                    Try
                        m_objService.Proxy = Value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property


        ''' <summary>
        ''' This is the request captured by the inner service for the most recent call, or
        ''' String.Empty if no request has been written yet.
        ''' </summary>
        Public ReadOnly Property GetRequestXml() As String
            Get
                If m_objService Is Nothing = False Then
                    Return m_objService.GetRequestXml
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public ReadOnly Property GetResponseXml() As String
            Get
                If m_objService Is Nothing = False Then
                    Return m_objService.GetResponseXml
                Else
                    Return String.Empty
                End If
            End Get
        End Property


#End Region

#Region "Web Methods"
        ''' <summary>
        ''' After this runs, the properties fall back to their defaults. The web methods below do
        ''' not check for Nothing, so calling them now throws a NullReferenceException.
        ''' </summary>
        Public Sub Dispose()

            If m_objService Is Nothing = False Then

                m_objService.Dispose()
                m_objService = Nothing

            End If

        End Sub

        ''' <summary>
        ''' Each web method passes its arguments straight to the inner service. Exceptions are not
        ''' caught, so callers can hand them to cSoapApiBase.HandleException.
        ''' </summary>
        Public Shadows Function ServiceTest(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer) As cServiceTestResult

            Return m_objService.ServiceTest(szToken, szLocation, iTerminalNo)

        End Function

        Public Shadows Function UpdateAtStoreStatus(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal arrItems() As cWebTransItem, ByVal eStatus As eAtStoreStatus, ByVal dPayTotal As Double) As cUpdateAtStoreStatusResult

            Return m_objService.UpdateAtStoreStatus(szToken, sLocation, iTerminalNo, lOrderNo, arrItems, eStatus, dPayTotal)

        End Function

        Public Shadows Function UpdatePluStockLevel(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lPluNo As Long, ByVal eNumInuse As eInuse) As cUpdateTotalsResult

            Return m_objService.UpdatePluStockLevel(szToken, sLocation, iTerminalNo, lPluNo, eNumInuse)

        End Function

        Public Shadows Function UpdateWebOrdersStatus(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal eNewOrderStatus As eOrderStatus, ByVal iday As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal iSec As Integer, ByVal bOffline As Boolean) As cUpdateTotalsResult

            Return m_objService.UpdateWebOrdersStatus(szToken, sLocation, iTerminalNo, lOrderNo, eNewOrderStatus, iday, iMonth, iYear, iHour, iMin, iSec, bOffline)

        End Function

        Public Shadows Function UpdateMultiPluStockLevel(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szPLUS As String, ByVal eNumInuse As eInuse, ByVal bFromEOD As Boolean) As cUpdateTotalsResult

            Return m_objService.UpdateMultiPluStockLevel(szToken, sLocation, iTerminalNo, szPLUS, eNumInuse, bFromEOD)

        End Function

        Public Shadows Function UpdatePluKeyboardAllocation(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lKeyboardNo As Long, ByVal iPageNo As Integer, ByVal iRow As Integer, ByVal iCol As Integer, ByVal szKeyText As String, ByVal lPluNo As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lOldPLU As Long) As cUpdateTotalsResult

            Return m_objService.UpdatePluKeyboardAllocation(szToken, sLocation, iTerminalNo, lKeyboardNo, iPageNo, iRow, iCol, szKeyText, lPluNo, iDay, iMonth, iYear, lOldPLU)

        End Function

        Public Shadows Function UpdateReceiptPrintedStatus(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal lOrderNo As Long, ByVal eNewPrintedStatus As ePrintOrderStatus) As cUpdateTotalsResult

            Return m_objService.UpdateReceiptPrintedStatus(szToken, sLocation, iTerminalNo, lOrderNo, eNewPrintedStatus)

        End Function

        Public Shadows Function GetWebOrders(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDaysSpan As Integer, ByVal eNumOrderType As eOrderType, ByVal eNumOrderStatus As eOrderStatus, ByVal lOrderNo As Long, ByVal bIgnoreOrderStatus As Boolean) As cGetWebOrdersResult

            Return m_objService.GetWebOrders(szToken, sLocation, iTerminalNo, iDay, iMonth, iYear, iDaysSpan, eNumOrderType, eNumOrderStatus, lOrderNo, bIgnoreOrderStatus)

        End Function

        Public Shadows Function SetPollMode(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal bStart As Boolean) As cPollResult

            Return m_objService.SetPollMode(szToken, szLocation, iTerminalNo, bStart)

        End Function

        Public Shadows Function AddPayment(ByVal szToken As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal lCustomerNo As Long, ByVal lOrderNo As Long, ByVal lMediaNo As Long, ByVal dValue As Double) As cAddPaymentResult

            Return m_objService.AddPayment(szToken, szLocation, iTerminalNo, lCustomerNo, lOrderNo, lMediaNo, dValue)

        End Function

        ''' <summary>
        ''' Like the other web methods, this is a plain pass-through. Waiting or retry behaviour, if
        ''' any, is up to the remote service.
        ''' </summary>
        Public Shadows Function PollWebOrders(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iDaysSpan As Integer, ByVal eNumOrderType As eOrderType, ByVal eNumOrderStatus As eOrderStatus, ByVal iWaitSeconds As Integer, ByVal szLastPosError As String, ByVal szPosGUID As String) As cPollWebOrdersResult

            Return m_objService.PollWebOrders(szToken, sLocation, iTerminalNo, iDay, iMonth, iYear, iDaysSpan, eNumOrderType, eNumOrderStatus, iWaitSeconds, szLastPosError, szPosGUID)

        End Function

        Public Shadows Function SetOrdersPolled(ByVal szToken As String, ByVal sLocation As String, ByVal iTerminalNo As Integer, ByVal szIDNos As String) As cSetOrdersPolledResult

            Return m_objService.SetOrdersPolled(szToken, sLocation, iTerminalNo, szIDNos)

        End Function
#End Region

#Region "Child Classes"
        ''' <summary>
        ''' Extends the WebOrdersAPI client so that it can add queued headers to outgoing messages
        ''' and keep a copy of the request and response XML. It also applies keep-alive, chunking,
        ''' Basic authentication and a connection limit to every HTTP request.
        ''' </summary>
        Public Class cWebOrdersAPIService
            Inherits Global.SoapApis.WebOrdersAPI.WebOrdersAPI

            ''' <summary>
            ''' m_iConnectionLimit starts at 6. The cached ServicePoint and the writer wrapper are
            ''' replaced on each request, so they always describe the most recent call.
            ''' </summary>
            Private m_bKeepAlive As Boolean,
                    m_iConnectionLimit As Integer = 6,
                    m_bSendChunked As Boolean,
                    m_szAuthHeader As String = String.Empty,
                    m_objSerivePoint As ServicePoint,
                    m_objXmlWriter As XmlWriterSpy,
                    m_sResponse As String = String.Empty,
                    m_arrHeaders As New ArrayList

#Region "subs"
            ''' <summary>
            ''' Queued headers stay in place for every later request until this is called.
            ''' </summary>
            Public Sub ClearHeaders()

                m_arrHeaders.Clear()

            End Sub

            ''' <summary>
            ''' The header string is stored as given and passed to the writer wrapper when the next
            ''' message is written.
            ''' </summary>
            Public Sub AddHeader(ByVal szHeader As String)

                m_arrHeaders.Add(szHeader)

            End Sub

            Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlWriter

                ' The wrapper is kept in m_objXmlWriter so that GetRequestXml can read it after
                ' the call finishes.
                m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

                ' Every queued header is added again for each new message.
                For Each szHeader As String In m_arrHeaders

                    m_objXmlWriter.AddHeader(szHeader)

                Next

                Return m_objXmlWriter

            End Function

            ''' <summary>
            ''' Reads the whole response into memory, keeps an indented copy for GetResponseXml, and
            ''' removes the SOAP header element. It then returns a new reader over the rest of the
            ''' message for the base class to deserialise.
            ''' </summary>
            Protected Overrides Function GetReaderForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlReader

                Dim objBaseReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize),
                    objDocument As New XmlDocument,
                    objStringWriter As StringWriter,
                    objXmlTextWriter As XmlTextWriter,
                    szXml As String

                Try

                    ' The whole response is loaded before deserialisation. This lets the raw XML
                    ' be captured even when later parsing fails.
                    objDocument.Load(objBaseReader)

                Catch ex As Exception

                    ' If the load fails, the stored response is cleared so that an earlier call's
                    ' XML is not reported. The exception is then rethrown to the caller.
                    m_sResponse = String.Empty
                    Throw

                End Try

                ' The indented copy is only for display. The reader returned below is built from
                ' InnerXml, which has no indentation.
                objStringWriter = New IO.StringWriter()
                objXmlTextWriter = New XmlTextWriter(objStringWriter)
                objXmlTextWriter.Formatting = System.Xml.Formatting.Indented

                objDocument.WriteTo(objXmlTextWriter)
                m_sResponse = objStringWriter.ToString()

                objStringWriter.Close()
                objStringWriter.Dispose()
                objXmlTextWriter.Close()

                szXml = objDocument.InnerXml.ToString

                If szXml Is Nothing = False AndAlso szXml.Length > 0 Then

                    ' Only a header written with the exact "s:" prefix is found, and only the
                    ' first such element. A response using any other prefix passes through
                    ' unchanged.
                    Dim szHeaderEnd As String = "</s:Header>",
                        itagstart As Integer = szXml.IndexOf("<s:Header>"),
                        iCount As Integer,
                        iLen As Integer = szHeaderEnd.Length,
                        itagend As Integer = szXml.IndexOf(szHeaderEnd)

                    ' The count covers the opening tag and the header content. The closing tag's
                    ' length is added below, so Remove deletes the element whole. For example, a
                    ' start at 40 and an end tag at 100 remove 60 + 11 = 71 characters starting at
                    ' 40.
                    iCount = iTagEnd - iTagStart

                    ' When either tag is missing, the XML is left as it is.
                    If itagstart > -1 AndAlso itagEnd > -1 Then

                        iCount += iLen
                        szXml = szXml.Remove(itagstart, iCount)

                    End If

                End If

                ' The new reader reads the edited string, not the original stream that the base
                ' class returned.
                Return XmlReader.Create(New StringReader(szXml))

            End Function

            Public ReadOnly Property GetResponseXml() As String
                Get

                    If m_sResponse Is Nothing = True Then

                        Return String.Empty

                    Else

                        Return m_sResponse

                    End If

                End Get
            End Property

            ''' <summary>
            ''' Returns the XML captured by the writer wrapper for the latest request. Escaped angle
            ''' brackets are turned back into literal "&lt;" and "&gt;" so the text reads as it was
            ''' sent.
            ''' </summary>
            Public ReadOnly Property GetRequestXml() As String
                Get

                    If m_objXmlWriter Is Nothing = True Then

                        Return String.Empty

                    Else

                        Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")

                    End If

                End Get
            End Property

            ''' <summary>
            ''' Applies this instance's keep-alive, chunking and authorisation settings to each
            ''' HttpWebRequest the base class creates. Request types other than HttpWebRequest are
            ''' returned unchanged.
            ''' </summary>
            Protected Overrides Function GetWebRequest(ByVal uri As Uri) As WebRequest

                Dim objRequest As WebRequest

                objRequest = MyBase.GetWebRequest(uri)

                If objRequest Is Nothing = False AndAlso TypeOf objRequest Is HttpWebRequest Then

                    DirectCast(objRequest, HttpWebRequest).KeepAlive = Me.m_bKeepAlive

                    DirectCast(objRequest, HttpWebRequest).SendChunked = m_bSendChunked

                    ' An empty AuthHeader sends no Authorization header. Errors from adding the
                    ' header are ignored, so the request still goes out without it.
                    If Not String.IsNullOrEmpty(m_szAuthHeader) Then

                        Try

                            DirectCast(objRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " + m_szAuthHeader)

                        Catch ex As Exception

                        End Try

                    End If

                    ' The ServicePoint is cached so that KillConnections can act on the
                    ' connections of the most recent request.
                    m_objSerivePoint = DirectCast(objRequest, HttpWebRequest).ServicePoint

                    ' A ServicePoint is shared by requests to the same endpoint. Changing its
                    ' limit here also affects other clients in the process that use that endpoint.
                    If ConnectionLimit > 0 AndAlso m_objSerivePoint Is Nothing = False Then

                        If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then

                            m_objSerivePoint.ConnectionLimit = ConnectionLimit

                        End If

                        ' When the pool is full, the thread only gives up its time slice once. It
                        ' does not wait for a connection to become free.
                        If m_objSerivePoint.CurrentConnections = ConnectionLimit Then

                            Thread.Sleep(0)

                        End If

                    End If

                End If

                Return objRequest

            End Function

            Protected Overrides Function GetWebResponse(ByVal [request] As System.Net.WebRequest) As WebResponse

                Return MyBase.GetWebResponse(request)

            End Function

            ''' <summary>
            ''' Does not close connections directly. It sets the idle timeout to 100 milliseconds so
            ''' that pooled connections are dropped soon after they go idle. Nothing happens if no
            ''' request has been made yet or no connections are open.
            ''' </summary>
            Public Sub KillConnections()

                If m_objSerivePoint Is Nothing = False AndAlso m_objSerivePoint.CurrentConnections > 0 Then

                    m_objSerivePoint.MaxIdleTime = 100

                End If

            End Sub

            Protected Overrides Sub Dispose(disposing As Boolean)

                MyBase.Dispose(disposing)

            End Sub

#End Region

#Region "Properties"
            Public Property KeepAliveService() As Boolean

                Get

                    Return m_bKeepAlive

                End Get
                Set(ByVal value As Boolean)

                    m_bKeepAlive = value

                End Set
            End Property

            ''' <summary>
            ''' Zero or less turns the limit off in GetWebRequest, so the ServicePoint keeps its own
            ''' limit.
            ''' </summary>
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

            ''' <value>String Containing the Auth Header. 
            ''' The contents should be in the form UserName:Password which should then be encrypted as BASE 64.
            ''' IE aUserName:password</value>
            Public Property AuthHeader() As String

                Get

                    Return m_szAuthHeader

                End Get
                Set(ByVal value As String)

                    m_szAuthHeader = value

                End Set
            End Property

#End Region

#Region "New"
            ''' <summary>
            ''' Keep-alive is on by default, so requests reuse connections unless KeepAliveService
            ''' is set to False.
            ''' </summary>
            Public Sub New()

                m_bKeepAlive = True

            End Sub

#End Region

        End Class

#End Region

    End Class

End Namespace
