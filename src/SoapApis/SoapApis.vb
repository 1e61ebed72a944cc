' Two wrapper classes each own one nested subclass of a SOAP client proxy: cCylanixSoapRequests
' for the host operations and cLiveStoreSoapRequests for pushing event XML. Every wrapper property
' and operation forwards to that nested service. Once Dispose has released it, the properties fall
' back to empty, zero, False or Nothing, while the operations call it without a check. The nested
' service captures each outgoing message through an XmlWriterSpy, keeps each reply as indented
' text, and strips the first s:Header element before the proxy reads the reply. Keep-alive,
' chunked sending, a Basic Authorization header and the host's connection limit are kept in fields
' and applied each time the framework builds a web request, so they must be set before calling an
' operation.
Imports System.Xml
Imports System.IO
Imports System.Web.Services.Protocols
Imports System.Net
Imports System.Threading

Imports SoapApis.LiveStoreAPI
Imports SoapApis.CylanixWebService2

Namespace SoapApis


''' <summary>
''' Holds one cCylanixService for its whole life. Dispose sets it to Nothing; after that the guarded
''' properties return defaults and ignore assignments, but the operation methods have no such guard
''' and need the service to still be present.
''' </summary>
Public Class cCylanixSoapRequests

    ''' <summary>
    ''' Created in the constructor and cleared only by Dispose; every member below reads it.
    ''' </summary>
    Private m_objService As cCylanixService

    Public Sub New()

        MyBase.New()

        ' The nested service starts with keep-alive on, chunked sending off, an empty auth header
        ' and a connection limit of 6.
        m_objService = New cCylanixService

    End Sub

    ''' <summary>
    ''' Set the endpoint before the first operation. After Dispose the getter returns an empty
    ''' string and an assignment is lost without error.
    ''' </summary>
    Public Property Url() As String
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.Url
            Else
                Return String.Empty
            End If

        End Get
        Set(ByVal value As String)

            If m_objService Is Nothing = False Then
                m_objService.Url = value
            End If

        End Set
    End Property

    ''' <summary>
    ''' Cancels the request in progress on the proxy. Because every exception is swallowed, the
    ''' caller gets no signal whether anything was actually stopped.
    ''' </summary>
    Public Sub Abort()

        If m_objService Is Nothing = False Then
            Try
                'If the socket was killed there is an exception
                m_objService.Abort()
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Works on the connection group of the last request built. Before any request has been made
    ''' there is none, and nothing happens.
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
        Set(ByVal value As String)

            ' A failing assignment is swallowed, so the previous user agent stays in place.
            If m_objService Is Nothing = False Then
                Try
                    m_objService.UserAgent = value
                Catch ex As Exception
                End Try
            End If

        End Set
    End Property
    ''' <summary>
    ''' Stored on the nested service and sent as "Basic " plus this value on each later request. No
    ''' encoding is done anywhere in this code, and an empty or Nothing value means no Authorization
    ''' header is sent.
    ''' </summary>
    Public Property AuthHeader() As String
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.AuthHeader
            Else
                Return String.Empty
            End If

        End Get
        Set(ByVal value As String)

            If m_objService Is Nothing = False Then
                Try
                    m_objService.AuthHeader = value
                Catch ex As Exception
                End Try
            End If

        End Set
    End Property
    ''' <summary>
    ''' Forwards to the proxy's own Timeout. The getter returns zero after Dispose, and a value
    ''' whose assignment throws is ignored.
    ''' </summary>
    Public Property Timeout() As Int32
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.Timeout
            Else
                Return 0
            End If

        End Get
        Set(ByVal value As Int32)

            If m_objService Is Nothing = False Then
                Try
                    m_objService.Timeout = value
                Catch ex As Exception
                End Try
            End If

        End Set
    End Property

    ''' <summary>
    ''' Only stored on the nested service. It takes effect when GetWebRequest copies it into the
    ''' next HttpWebRequest, so a change does not reach a request already built.
    ''' </summary>
    Public Property SendChunked() As Boolean
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.SendChunked
            Else
                Return False
            End If

        End Get
        Set(ByVal value As Boolean)

            If m_objService Is Nothing = False Then
                m_objService.SendChunked = value
            End If

        End Set
    End Property

    ''' <summary>
    ''' True by default from the nested constructor. Like SendChunked, it is applied per request in
    ''' GetWebRequest.
    ''' </summary>
    Public Property KeepAliveService() As Boolean
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.KeepAliveService
            Else
                Return False
            End If

        End Get
        Set(ByVal value As Boolean)

            If m_objService Is Nothing = False Then
                m_objService.KeepAliveService = value
            End If

        End Set
    End Property

    ''' <summary>
    ''' Passed straight to the proxy. An assignment that throws is ignored, leaving the previous
    ''' proxy setting.
    ''' </summary>
    Public Property Proxy() As IWebProxy
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.Proxy
            Else
                Return Nothing
            End If

        End Get
        Set(ByVal value As IWebProxy)

            If m_objService Is Nothing = False Then
                Try
                    m_objService.Proxy = value
                Catch ex As Exception
                End Try
            End If

        End Set
    End Property


    ''' <summary>
    ''' Only the latest outgoing message is available. It is empty before the first request and
    ''' after Dispose.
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

    ''' <summary>
    ''' The whole latest reply, header included, even though the proxy itself deserialized a
    ''' header-stripped copy. It is empty if that reply failed to parse.
    ''' </summary>
    Public ReadOnly Property GetResponseXml() As String
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.GetResponseXml
            Else
                Return String.Empty
            End If

        End Get
    End Property


    ''' <summary>
    ''' Releases the service and drops the reference, so a second call does nothing. After this the
    ''' operations below cannot be used, since they touch the field without a check.
    ''' </summary>
    Public Overloads Sub Dispose()

        If m_objService Is Nothing = False Then
            m_objService.Dispose()
            m_objService = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Each operation passes its arguments to the proxy unchanged. Because response is ByRef,
    ''' whatever the proxy assigns to it reaches the caller's variable alongside the return value.
    ''' </summary>
    Public Overloads Function AssociateBooklet(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal basket As Basket, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> CylanixHostResult
        Return m_objService.AssociateBooklet(signedTerminalIdentity, identity, basket, response)
    End Function

    ''' <summary>
    ''' Unlike most operations here, this one returns an EMoney object from the proxy rather than a
    ''' CylanixHostResult.
    ''' </summary>
    Public Overloads Function EMoneyDeposit(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal eMoney As EMoney, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> EMoney
        Return m_objService.EMoneyDeposit(signedTerminalIdentity, identity, eMoney, response)
    End Function

    Public Overloads Function RedeemPointsRefund(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal points As Points, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> CylanixHostResult
        Return m_objService.RedeemPointsRefund(signedTerminalIdentity, identity, points, response)
    End Function

    ''' <summary>
    ''' Takes both a spend amount and points, forwarded in that order.
    ''' </summary>
    Public Overloads Function RedeemPoints(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal spend As EMoney, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal points As Points, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> CylanixHostResult
        Return m_objService.RedeemPoints(signedTerminalIdentity, identity, spend, points, response)
    End Function

    Public Overloads Function Balance(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> Balance
        Return m_objService.Balance(signedTerminalIdentity, identity, response)
    End Function

    ''' <summary>
    ''' Needs only the signed terminal identity and the ByRef response, with no customer Identity.
    ''' </summary>
    Public Overloads Function AvailableServices(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> AvailableServicesResponse
        Return m_objService.AvailableServices(signedTerminalIdentity, response)
    End Function

    Public Overloads Function RedeemReward(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal basket As Basket, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal points As Points, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> CylanixHostResult
        Return m_objService.RedeemReward(signedTerminalIdentity, identity, basket, points, response)
    End Function

    Public Overloads Function EMoneyRedeemRefund(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal eMoney As EMoney, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> CylanixHostResult
        Return m_objService.EMoneyRedeemRefund(signedTerminalIdentity, identity, eMoney, response)
    End Function

    Public Overloads Function EMoneyRedeem(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal eMoney As EMoney, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> CylanixHostResult
        Return m_objService.EMoneyRedeem(signedTerminalIdentity, identity, eMoney, response)
    End Function

    Public Overloads Function EarnReward(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal basket As Basket, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> CylanixHostResult
        Return m_objService.EarnReward(signedTerminalIdentity, identity, basket, response)
    End Function

    ''' <summary>
    ''' Has no ByRef response parameter, so the returned result is the only outcome the caller gets.
    ''' </summary>
    Public Overloads Function BeginTransaction(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal basket As Basket) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> CylanixHostResult
        Return m_objService.BeginTransaction(signedTerminalIdentity, identity, basket)
    End Function

    ''' <summary>
    ''' Each Specified flag travels to the proxy next to its value, unchanged; the wrapper never
    ''' derives them. Under XmlSerializer's convention, a False flag leaves the matching value out.
    ''' finalAmount may be Nothing.
    ''' </summary>
    Public Overloads Sub EndTransaction(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal statusCode As Integer, <System.Xml.Serialization.XmlIgnoreAttribute()> ByVal statusCodeSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal finalAmount As Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True), System.Xml.Serialization.XmlIgnoreAttribute()> ByVal finalAmountSpecified As Boolean)
        m_objService.EndTransaction(signedTerminalIdentity, statusCode, statusCodeSpecified, finalAmount, finalAmountSpecified)
    End Sub

    ''' <summary>
    ''' Identifies the transaction by id alone and returns an array of responses rather than a
    ''' single result. transactionIdSpecified is forwarded as given.
    ''' </summary>
    Public Overloads Function ReverseTransaction(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, ByVal transactionId As Long, <System.Xml.Serialization.XmlIgnoreAttribute()> ByVal transactionIdSpecified As Boolean) As <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True), System.Xml.Serialization.XmlArrayItemAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CylanixHostAPI.Entity")> CylanixHostResponse()
        Return m_objService.ReverseTransaction(signedTerminalIdentity, transactionId, transactionIdSpecified)
    End Function

    Public Overloads Function EarnRewardRefund(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal signedTerminalIdentity As SignedTerminalIdentity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal identity As Identity, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal points As Points, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByRef response As CylanixHostResponse) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> CylanixHostResult
        Return m_objService.EarnRewardRefund(signedTerminalIdentity, identity, points, response)
    End Function


    ''' <summary>
    ''' Hooks the framework's request and response steps: it wraps the outgoing XML writer, rewrites
    ''' the incoming reader, and adjusts each HttpWebRequest from the fields below. The capture
    ''' fields keep only the latest exchange, so overlapping calls on one instance overwrite each
    ''' other's captures.
    ''' </summary>
    Class cCylanixService : Inherits CylanixHostAPI


        Private m_bKeepAlive As Boolean
        ''' <summary>
        ''' Applied to the host's ServicePoint on every request. A value of zero or below leaves the
        ''' ServicePoint's own limit alone.
        ''' </summary>
        Private m_iConnectionLimit As Int32 = 6
        Private m_bSendChunked As Boolean
        Private m_szAuthHeader As String = String.Empty
        ''' <summary>
        ''' The ServicePoint of the last request built. ServicePointManager shares one per scheme
        ''' and host, so changes made through it affect every request to that host in the process.
        ''' </summary>
        Private m_objSerivePoint As System.Net.ServicePoint

        ''' <summary>
        ''' Replaced on each request, so it always holds the most recent outgoing message.
        ''' </summary>
        Private m_objXmlWriter As XmlWriterSpy
        ''' <summary>
        ''' Indented text of the last parsed reply, reset to empty when parsing fails.
        ''' </summary>
        Private m_sResponse As String = String.Empty

        ''' <summary>
        ''' Strings handed to every request writer in the order added. They persist across calls
        ''' until ClearHeaders.
        ''' </summary>
        Private m_arrHeaders As New ArrayList

        Public Sub ClearHeaders()
            m_arrHeaders.Clear()
        End Sub

        Public Sub AddHeader(ByVal szHeader As String)
            m_arrHeaders.Add(szHeader)
        End Sub

        ''' <summary>
        ''' The framework asks for this writer when serializing a request. The spy wraps the base
        ''' writer and is stored before it is returned, so its Xml is what GetRequestXml later
        ''' reads; the stored headers are given to it before the framework writes anything.
        ''' </summary>
        Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter

            m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

            For Each szHeader As String In m_arrHeaders
                m_objXmlWriter.AddHeader(szHeader)
            Next

            Return m_objXmlWriter

        End Function

        ''' <summary>
        ''' Parses the whole reply into an XmlDocument and keeps an indented copy for logging. It
        ''' then hands the proxy a fresh reader over the compact text with the first s:Header
        ''' element cut out, so the proxy deserializes only what remains.
        ''' </summary>
        Protected Overrides Function GetReaderForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlReader

            'Get response xml string
            Dim objReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)

            'Format into xml document
            Dim objDoc As XmlDocument = New XmlDocument

            'Load
            Try
                ' A load failure is passed on to the caller with its original cause, so nothing is
                ' logged or returned from a partly loaded document.
                objDoc.Load(objReader)
            Catch ex As Exception
                ' Clearing first means GetResponseXml never shows the previous call's reply after
                ' this one fails.
                m_sResponse = String.Empty
                Throw
            End Try

            ' The StringWriter collects the indented text, which is copied into m_sResponse before
            ' either writer is closed.
            Dim writer As StringWriter = New StringWriter
            Dim objTextWriter As XmlTextWriter = New XmlTextWriter(writer)

            'Format
            objTextWriter.Formatting = Formatting.Indented

            'Save
            objDoc.WriteTo(objTextWriter)
            m_sResponse = writer.ToString

            'Close
            writer.Close()
            writer.Dispose()
            objTextWriter.Close()

            'Remove header
            Dim sVal As String = objDoc.InnerXml.ToString

            ' An empty document string skips the cut and is passed on as is.
            If sVal Is Nothing = False AndAlso sVal.Length > 0 Then

                'Find end of header
                Dim szEndTag As String = "</s:Header>"
                ' Example: in compact text where "<s:Header>" starts at index 40 and "</s:Header>"
                ' at 95, iLen is 55. Adding 11 for the end tag gives 66, and Remove(40, 66) drops
                ' indexes 40 to 105, exactly the header element.
                Dim iStart As Int32 = sVal.IndexOf("<s:Header>")
                Dim iEnd As Int32 = sVal.IndexOf(szEndTag)

                Dim iLen As Int32 = iEnd - iStart

                ' Matching uses the literal prefix s and a bare start tag. A header with another
                ' prefix or with attributes on its tag is left in place, and so is the whole text
                ' when only one of the two tags is found.
                If iStart > -1 AndAlso iEnd > -1 Then
                    iLen += szEndTag.Length
                    sVal = sVal.Remove(iStart, iLen)
                End If

            End If

            ' Built over a StringReader, so the proxy reads this rewritten string and not the
            ' original response stream.
            Return XmlReader.Create(New StringReader(sVal))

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
        ''' Decoding &amp;gt; and &amp;lt; makes escaped content inside elements show as markup. The
        ''' result is meant for reading and may no longer parse as XML.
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
        ''' Called by the framework for every call, so each request gets the current field values.
        ''' Only a request whose runtime type is exactly HttpWebRequest is adjusted; any other
        ''' WebRequest is returned untouched.
        ''' </summary>
        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest

            Dim objHttp As System.Net.WebRequest = MyBase.GetWebRequest(uri)

            If objHttp.[GetType]() Is GetType(HttpWebRequest) Then

                CType(objHttp, HttpWebRequest).KeepAlive = m_bKeepAlive
                CType(objHttp, HttpWebRequest).SendChunked = m_bSendChunked

                ' The stored value is appended after "Basic " as it stands. If Headers.Add rejects
                ' it, the exception is swallowed and the call goes out without an Authorization
                ' header instead of failing here.
                If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                    Try
                        CType(objHttp, HttpWebRequest).Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                    Catch ex As Exception
                    End Try
                End If

                ' Kept so that KillConnections can later reach the same connection group.
                m_objSerivePoint = CType(objHttp, HttpWebRequest).ServicePoint
                ' Example: with the default 6 and a ServicePoint at some other limit, the limit is
                ' set to 6, which then holds for every request to that host.
                If (ConnectionLimit > 0 AndAlso m_objSerivePoint IsNot Nothing) Then
                    If (m_objSerivePoint.ConnectionLimit <> ConnectionLimit) Then
                        m_objSerivePoint.ConnectionLimit = ConnectionLimit
                    End If

                    ' When exactly the limit is in use, Sleep(0) gives up the rest of the current
                    ' time slice once. It does not wait for a connection to free, and a count
                    ' above the limit skips it.
                    If m_objSerivePoint.CurrentConnections = ConnectionLimit Then
                        Thread.Sleep(0)
                    End If
                End If

            End If

            Return (objHttp)

        End Function

        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
            Return MyBase.GetWebResponse(request)
        End Function

        ''' <summary>
        ''' Sets MaxIdleTime, in milliseconds, to 100 on the shared ServicePoint when it has open
        ''' connections, so connections idle for longer than that are closed. Busy connections are
        ''' not cut, and the short idle time is never reset here, so it stays in force for later
        ''' requests to that host.
        ''' </summary>
        Public Sub KillConnections()

            If m_objSerivePoint Is Nothing = False Then

                If m_objSerivePoint.CurrentConnections > 0 Then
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

        ''' <summary>
        ''' Read on every GetWebRequest, so a new value applies from the next request onward.
        ''' </summary>
        Public Property ConnectionLimit() As Int32
            Get

                Return m_iConnectionLimit

            End Get
            Set(ByVal value As Int32)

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
        ''' Keep-alive starts on; SendChunked stays False and the auth header stays empty until they
        ''' are set.
        ''' </summary>
        Public Sub New()

            MyBase.New()

            m_bKeepAlive = True


        End Sub

    End Class

End Class

''' <summary>
''' Wrapper for the store event feed, built the same way as cCylanixSoapRequests.
''' </summary>
Public Class cLiveStoreSoapRequests

    ''' <summary>
    ''' Same life cycle as in cCylanixSoapRequests: set in the constructor, cleared by Dispose, and
    ''' read by every member below.
    ''' </summary>
    Private m_objService As cLiveStoreService

    Public Sub New()

        MyBase.New()

        m_objService = New cLiveStoreService

    End Sub

    ''' <summary>
    ''' After Dispose the getter returns an empty string and an assignment is silently lost.
    ''' </summary>
    Public Property Url() As String
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.Url
            Else
                Return String.Empty
            End If

        End Get
        Set(ByVal value As String)

            If m_objService Is Nothing = False Then
                m_objService.Url = value
            End If

        End Set
    End Property

    ''' <summary>
    ''' Exceptions from cancelling are swallowed here too, so a call with nothing in progress is
    ''' harmless.
    ''' </summary>
    Public Sub Abort()

        If m_objService Is Nothing = False Then
            Try
                'If the socket was killed there is an exception
                m_objService.Abort()
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Does nothing until a first request has recorded a ServicePoint.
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
        Set(ByVal value As String)

            ' A failing assignment is ignored and the old user agent remains.
            If m_objService Is Nothing = False Then
                Try
                    m_objService.UserAgent = value
                Catch ex As Exception
                End Try
            End If

        End Set
    End Property
    Public Property AuthHeader() As String
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.AuthHeader
            Else
                Return String.Empty
            End If

        End Get
        Set(ByVal value As String)

            ' The value is only stored here. GetWebRequest prefixes it with "Basic " on each later
            ' request, and an empty value sends no Authorization header.
            If m_objService Is Nothing = False Then
                Try
                    m_objService.AuthHeader = value
                Catch ex As Exception
                End Try
            End If

        End Set
    End Property
    Public Property Timeout() As Int32
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.Timeout
            Else
                Return 0
            End If

        End Get
        Set(ByVal value As Int32)

            ' A value whose assignment throws is dropped; the getter returns zero after Dispose.
            If m_objService Is Nothing = False Then
                Try
                    m_objService.Timeout = value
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
        Set(ByVal value As Boolean)

            ' Takes effect from the next HttpWebRequest built, not on one already in flight.
            If m_objService Is Nothing = False Then
                m_objService.SendChunked = value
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
        Set(ByVal value As Boolean)

            If m_objService Is Nothing = False Then
                m_objService.KeepAliveService = value
            End If

        End Set
    End Property

    Public Property Proxy() As IWebProxy
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.Proxy
            Else
                Return Nothing
            End If

        End Get
        Set(ByVal value As IWebProxy)

            ' Assignment errors are swallowed, so the proxy keeps its previous setting.
            If m_objService Is Nothing = False Then
                Try
                    m_objService.Proxy = value
                Catch ex As Exception
                End Try
            End If

        End Set
    End Property


    ''' <summary>
    ''' Holds only the most recent push, and is empty before the first one or after Dispose.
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

    ''' <summary>
    ''' Includes the header element that the proxy itself never saw.
    ''' </summary>
    Public ReadOnly Property GetResponseXml() As String
        Get

            If m_objService Is Nothing = False Then
                Return m_objService.GetResponseXml
            Else
                Return String.Empty
            End If

        End Get
    End Property


    ''' <summary>
    ''' A second call does nothing. PushEvents cannot be used afterwards, since it reads the field
    ''' without a check.
    ''' </summary>
    Public Overloads Sub Dispose()

        If m_objService Is Nothing = False Then
            m_objService.Dispose()
            m_objService = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Sends the event XML as one string and returns the service's string reply unchanged. Call it
    ''' only while the service is still held, before Dispose.
    ''' </summary>
    Public Overloads Function PushEvents(ByVal xmlUemlEvents As System.String) As System.String
        Return m_objService.PushEvents(xmlUemlEvents)
    End Function


    ''' <summary>
    ''' Repeats cCylanixService line for line. A change to one needs the same change in the other to
    ''' keep logging and connection behaviour the same.
    ''' </summary>
    Class cLiveStoreService : Inherits Service2


        Private m_bKeepAlive As Boolean
        ''' <summary>
        ''' Default of 6 is pushed onto the host's ServicePoint on every request; zero or below
        ''' leaves that limit as it is.
        ''' </summary>
        Private m_iConnectionLimit As Int32 = 6
        Private m_bSendChunked As Boolean
        Private m_szAuthHeader As String = String.Empty
        ''' <summary>
        ''' Shared per scheme and host through ServicePointManager, so limits and idle times set
        ''' through it reach every request to that host.
        ''' </summary>
        Private m_objSerivePoint As System.Net.ServicePoint

        Private m_objXmlWriter As XmlWriterSpy
        ''' <summary>
        ''' Reset to empty whenever a reply fails to parse, so a stale reply is never shown.
        ''' </summary>
        Private m_sResponse As String = String.Empty


        ''' <summary>
        ''' Passed in insertion order to each new request writer and kept until ClearHeaders.
        ''' </summary>
        Private m_arrHeaders As New ArrayList

        Public Sub ClearHeaders()
            m_arrHeaders.Clear()
        End Sub

        Public Sub AddHeader(ByVal szHeader As String)
            m_arrHeaders.Add(szHeader)
        End Sub

        ''' <summary>
        ''' A new spy per request means GetRequestXml always reflects the latest push. Headers are
        ''' handed over before the framework writes the message.
        ''' </summary>
        Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter

            m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

            For Each szHeader As String In m_arrHeaders
                m_objXmlWriter.AddHeader(szHeader)
            Next

            Return m_objXmlWriter

        End Function

        ''' <summary>
        ''' The proxy receives a reader over rewritten text, not the network stream, while
        ''' m_sResponse keeps the full indented reply.
        ''' </summary>
        Protected Overrides Function GetReaderForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlReader

            'Get response xml string
            Dim objReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)

            'Format into xml document
            Dim objDoc As XmlDocument = New XmlDocument

            'Load
            Try
                ' A load failure is passed on to the caller, as in cCylanixService, and the document
                ' is not used.
                objDoc.Load(objReader)
            Catch ex As Exception
                ' Clears the capture before rethrowing, so the previous reply does not linger in
                ' GetResponseXml.
                m_sResponse = String.Empty
                Throw
            End Try

            Dim writer As StringWriter = New StringWriter
            Dim objTextWriter As XmlTextWriter = New XmlTextWriter(writer)

            'Format
            objTextWriter.Formatting = Formatting.Indented

            'Save
            objDoc.WriteTo(objTextWriter)
            ' Captured before the writers are closed below.
            m_sResponse = writer.ToString

            'Close
            writer.Close()
            writer.Dispose()
            objTextWriter.Close()

            'Remove header
            Dim sVal As String = objDoc.InnerXml.ToString

            ' Empty text is passed on without searching for tags.
            If sVal Is Nothing = False AndAlso sVal.Length > 0 Then

                'Find end of header
                Dim szEndTag As String = "</s:Header>"
                ' Same header cut as in cCylanixService: first "<s:Header>" through first
                ' "</s:Header>", and only when both are found.
                Dim iStart As Int32 = sVal.IndexOf("<s:Header>")
                Dim iEnd As Int32 = sVal.IndexOf(szEndTag)

                ' Example: "<s:Header>" at 0 and "</s:Header>" at 10, an empty header, give iLen
                ' 10 + 11 = 21, which removes exactly the 21 characters of
                ' "<s:Header></s:Header>".
                Dim iLen As Int32 = iEnd - iStart

                If iStart > -1 AndAlso iEnd > -1 Then
                    iLen += szEndTag.Length
                    sVal = sVal.Remove(iStart, iLen)
                End If

            End If

            ' The proxy deserializes from this string alone.
            Return XmlReader.Create(New StringReader(sVal))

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

        Public ReadOnly Property GetRequestXml() As String
            Get

                If m_objXmlWriter Is Nothing = True Then
                    Return String.Empty
                Else
                    ' Turning &lt; and &gt; back into brackets is for display; escaped text inside
                    ' elements then looks like markup.
                    Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End If

            End Get
        End Property

        ''' <summary>
        ''' Runs for every push and copies the current keep-alive, chunking and auth fields into the
        ''' request. A WebRequest whose type is not exactly HttpWebRequest is left as the base built
        ''' it.
        ''' </summary>
        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest

            Dim objHttp As System.Net.WebRequest = MyBase.GetWebRequest(uri)

            If objHttp.[GetType]() Is GetType(HttpWebRequest) Then

                CType(objHttp, HttpWebRequest).KeepAlive = m_bKeepAlive
                CType(objHttp, HttpWebRequest).SendChunked = m_bSendChunked

                If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                    Try
                        CType(objHttp, HttpWebRequest).Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                    Catch ex As Exception
                    End Try
                End If

                ' Recorded so that KillConnections acts on the connection group of this latest
                ' request.
                m_objSerivePoint = CType(objHttp, HttpWebRequest).ServicePoint
                ' Same shared-ServicePoint limit as in cCylanixService; zero or less leaves it
                ' unchanged.
                If (ConnectionLimit > 0 AndAlso m_objSerivePoint IsNot Nothing) Then
                    If (m_objSerivePoint.ConnectionLimit <> ConnectionLimit) Then
                        m_objSerivePoint.ConnectionLimit = ConnectionLimit
                    End If

                    ' At exactly the limit the thread yields its time slice once; it does not wait
                    ' for a free connection.
                    If m_objSerivePoint.CurrentConnections = ConnectionLimit Then
                        Thread.Sleep(0)
                    End If
                End If

            End If

            Return (objHttp)

        End Function

        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
            Return MyBase.GetWebResponse(request)
        End Function

        ''' <summary>
        ''' When connections are open, idle ones are closed after 100 milliseconds from now on. Busy
        ''' connections continue, and the setting is not undone afterwards.
        ''' </summary>
        Public Sub KillConnections()

            If m_objSerivePoint Is Nothing = False Then

                If m_objSerivePoint.CurrentConnections > 0 Then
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

        ''' <summary>
        ''' Read at each GetWebRequest, so a new value applies from the next push.
        ''' </summary>
        Public Property ConnectionLimit() As Int32
            Get

                Return m_iConnectionLimit

            End Get
            Set(ByVal value As Int32)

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
        ''' Keep-alive starts on; chunked sending and the auth header start off and empty.
        ''' </summary>
        Public Sub New()

            MyBase.New()

            m_bKeepAlive = True


        End Sub

    End Class

End Class

End Namespace
