' Wraps a SOAP client for a ledger deposit web service so callers can set connection options and
' read the raw request and response XML around each call. The outer class holds one instance of
' the nested proxy subclass, forwards every property and service method to it, and returns empty
' defaults once Dispose has cleared it. The nested class hooks the base protocol at three points
' for each call. GetWebRequest applies the stored keep-alive, chunking, Basic authorization and
' connection-limit settings. GetWriterForMessage wraps the outgoing writer so the request text can
' be read back. GetReaderForMessage buffers the reply, keeps an indented copy and removes the
' s:Header element before the base class deserializes the body. Options set through the properties
' therefore take effect on the next call, not on one already in progress.
Option Explicit On

Imports System.Xml
Imports System.Net
Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace SoapApis
Public Class cPosLinkLedgerSoapRequests

    ''' <summary>
    ''' The single proxy that every member forwards to. Only Dispose sets it to Nothing; after that,
    ''' getters return String.Empty, 0, False or Nothing and setters do nothing.
    ''' </summary>
    Private m_objService As cPosLinkLedgerSoapRequests.cPosLinkLedgerService = Nothing

    Public Sub New()

        ' The nested constructor runs here, so keep-alive starts as True and the connection limit
        ' starts at 6 for every new wrapper.
        m_objService = New cPosLinkLedgerSoapRequests.cPosLinkLedgerService

    End Sub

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
    ''' Any exception from the base Abort is discarded, so cancelling never throws, even when no
    ''' request is in progress.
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
    ''' Acts only on the service point recorded by the most recent request; before the first call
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
            If m_objService Is Nothing = False Then
                Try
                    m_objService.UserAgent = value
                Catch ex As Exception
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' The value is stored only and is added to each later request after the text "Basic ", exactly
    ''' as given; nothing here encodes it.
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
    ''' Forwarded to the base protocol's Timeout, which is in milliseconds; a failed assignment is
    ''' silently ignored.
    ''' </summary>
    Public Property Timeout() As Integer
        Get
            If m_objService Is Nothing = False Then
                Return m_objService.Timeout
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Integer)
            If m_objService Is Nothing = False Then
                Try
                    m_objService.Timeout = value
                Catch ex As Exception
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' SendChunked and KeepAliveService live in fields of the nested class and are read when the
    ''' next HttpWebRequest is built.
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
            If m_objService Is Nothing = False Then
                Try
                    m_objService.Proxy = value
                Catch ex As Exception
                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reflects the writer created for the latest call only; it is empty before the first call.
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

    ''' <summary>
    ''' Disposes the proxy and drops the reference, so a second call finds Nothing and does nothing.
    ''' </summary>
    Public Sub Dispose()
        If m_objService Is Nothing = False Then
            m_objService.Dispose()
            m_objService = Nothing
        End If
    End Sub

    Public Class cPosLinkLedgerService

        Inherits PosLinkLedgerDepositWebService.PosLinkLedgerDepositService

        Private m_bKeepAlive As Boolean
        ''' <summary>
        ''' Defaults to 6. A value of 0 or less makes GetWebRequest leave the service point's own
        ''' limit unchanged.
        ''' </summary>
        Private m_iConnectionLimit As Integer = 6
        Private m_bSendChunked As Boolean
        Private m_szAuthHeader As String = String.Empty
        ''' <summary>
        ''' Replaced on every request. KillConnections works only on this last service point.
        ''' </summary>
        Private m_objSerivePoint As ServicePoint
        Private m_objXmlWriter As XmlWriterSpy
        Private m_sResponse As String = String.Empty
        ''' <summary>
        ''' Header strings queued by AddHeader and copied into every message writer. They are not
        ''' cleared after a call, so they repeat on each request until ClearHeaders is called.
        ''' </summary>
        Private m_arrHeaders As New ArrayList

        Public Sub ClearHeaders()
            m_arrHeaders.Clear()
        End Sub

        Public Sub AddHeader(ByVal szHeader As String)
            m_arrHeaders.Add(szHeader)
        End Sub


        Protected Overrides Function GetWriterForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As Xml.XmlWriter
            ' A new wrapper around the base writer is built for each message, which replaces the
            ' previous one that GetRequestXml read.
            m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))
            For Each szHeader As String In m_arrHeaders
                m_objXmlWriter.AddHeader(szHeader)
            Next
            Return m_objXmlWriter
        End Function

        ''' <summary>
        ''' The reply is buffered in full so it can be kept as indented text in m_sResponse. If the
        ''' load fails, the error is passed on to the caller.
        ''' </summary>
        Protected Overrides Function GetReaderForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As Xml.XmlReader
            Dim objReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
            Dim objXmlDoc As New XmlDocument
            Try
                ' Load consumes the whole reply stream. On failure, the stored response is cleared
                ' so that the previous call's text is not returned as this one's.
                objXmlDoc.Load(objReader)
            Catch ex As Exception
                m_sResponse = String.Empty
                Throw
            End Try
            ' The indented copy is kept only for GetResponseXml. The reader given back to the base
            ' class is built from InnerXml instead, without added whitespace.
            Dim objWriter As New IO.StringWriter
            Dim objXTW As New XmlTextWriter(objWriter)
            objXTW.Formatting = System.Xml.Formatting.Indented
            objXmlDoc.WriteTo(objXTW)
            m_sResponse = objWriter.ToString()
            objWriter.Close()
            objWriter.Dispose()
            objXTW.Close()
            Dim szXml As String = objXmlDoc.InnerXml.ToString
            If szXml IsNot Nothing AndAlso szXml.Length > 0 Then
                Dim szEndTag As String = "</s:Header>"
                ' Example: for "<s:Envelope><s:Header>X</s:Header><s:Body>", iStart is 12 and iEnd
                ' is 23, so iLen is 11 + 11 = 22. Remove(12, 22) leaves "<s:Envelope><s:Body>".
                ' Only the literal prefix "s" with no attributes matches, and only the first
                ' header pair is removed.
                Dim iStart As Integer = szXml.IndexOf("<s:Header>")
                Dim iEnd As Integer = szXml.IndexOf(szEndTag)
                Dim iLen As Integer = iEnd - iStart
                ' Both tags must be found. Otherwise the XML is passed on unchanged, and the iLen
                ' computed above goes unused.
                If iStart > -1 AndAlso iEnd > -1 Then
                    iLen += szEndTag.Length
                    szXml = szXml.Remove(iStart, iLen)
                End If

            End If
            ' The base deserializer reads from this string because the network reader has already
            ' been consumed by Load.
            Return XmlReader.Create(New IO.StringReader(szXml))
        End Function

        Public ReadOnly Property GetResponseXml() As String
            Get
                If m_sResponse Is Nothing Then
                    Return String.Empty
                Else
                    Return m_sResponse
                End If
            End Get
        End Property

        Public ReadOnly Property GetRequestXml() As String
            Get
                If m_objXmlWriter Is Nothing Then
                    Return String.Empty
                Else
                    ' Only &gt; and &lt; are turned back into characters, so escaped inner XML
                    ' reads as markup. Other entities are left escaped.
                    Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End If
            End Get
        End Property

        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest

            ' Settings are read from the fields at this point, once per request, so changing them
            ' mid-call has no effect until the next request.
            Dim objWebRequest As WebRequest = MyBase.GetWebRequest(uri)

            'Check the object Is Of the type i am expecting And set the attributes 
            If objWebRequest Is Nothing = False AndAlso TypeOf objWebRequest Is HttpWebRequest Then
                Dim objHttpWebRequest As HttpWebRequest = objWebRequest
                objHttpWebRequest.KeepAlive = m_bKeepAlive
                objHttpWebRequest.SendChunked = m_bSendChunked
                If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                    Try
                        ' If adding the header throws, the exception is discarded and the request
                        ' is sent without an Authorization header.
                        objHttpWebRequest.Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                    Catch ex As Exception

                    End Try

                End If
                m_objSerivePoint = objHttpWebRequest.ServicePoint
                ' The shared ServicePoint's limit is raised or lowered to match ConnectionLimit.
                ' This affects all requests to the same host, not only this proxy's.
                If Me.ConnectionLimit > 0 AndAlso m_objSerivePoint Is Nothing = False Then
                    If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then
                        m_objSerivePoint.ConnectionLimit = ConnectionLimit
                    End If
                    If m_objSerivePoint.CurrentConnections = ConnectionLimit Then
                        ' When the connection count equals the limit, the thread yields its time
                        ' slice once. It does not wait for a connection to become free.
                        Threading.Thread.Sleep(0)
                    End If
                End If
            End If
            Return objWebRequest
        End Function

        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
            ' Returns the base response unchanged. Errors raised by the base call propagate to the
            ' caller.
            Dim objWebResponse As System.Net.WebResponse = MyBase.GetWebResponse(request)

            Return objWebResponse
        End Function

        Public Sub KillConnections()
            If m_objSerivePoint Is Nothing = False AndAlso m_objSerivePoint.CurrentConnections > 0 Then
                ' Setting MaxIdleTime to 100 milliseconds lets idle connections on this service
                ' point close soon. This applies only while the service point reports at least one
                ' current connection.
                m_objSerivePoint.MaxIdleTime = 100
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)

            ' No extra cleanup is done here. The captured writer, the response text and the header
            ' list are left as they are.
            MyBase.Dispose(disposing)

        End Sub

        ''' <summary>
        ''' Read by GetWebRequest for each request. The nested constructor sets it to True, and the
        ''' outer KeepAliveService property forwards to it.
        ''' </summary>
        Property KeepAliveService() As Boolean

            Get
                Return m_bKeepAlive
            End Get
            Set(ByVal Value As Boolean)
                m_bKeepAlive = Value
            End Set

        End Property


        ''' <summary>
        ''' Used by GetWebRequest to set and compare the ServicePoint limit. The outer class has no
        ''' property for it, so it keeps its default unless the proxy is used directly.
        ''' </summary>
        Property ConnectionLimit() As Integer

            Get
                Return m_iConnectionLimit
            End Get
            Set(ByVal Value As Integer)
                m_iConnectionLimit = Value
            End Set

        End Property

        ''' <summary>
        ''' Shadows the chunking setting at this level and is applied to each HttpWebRequest. It
        ''' defaults to False.
        ''' </summary>
        Property SendChunked() As Boolean

            Get
                Return m_bSendChunked
            End Get
            Set(ByVal Value As Boolean)
                m_bSendChunked = Value
            End Set

        End Property

        ''' <summary>
        ''' Kept as plain text in this field. GetWebRequest skips the header whenever the value is
        ''' null or empty.
        ''' </summary>
        Public Property AuthHeader() As String
            Get
                Return m_szAuthHeader
            End Get
            Set(value As String)
                m_szAuthHeader = value
            End Set
        End Property

        Public Sub New()
            ' Keep-alive starts on. Chunking stays False, and the auth header stays empty until
            ' set.
            m_bKeepAlive = True
        End Sub

    End Class

    Public Function GetLedgerDepositList(szKey As String, iDay As Integer, iMonth As Integer, iYear As Integer, iHour As Integer, iMin As Integer, eLedgerListMode As PosLinkLedgerDepositWebService.enumLedgerDepositListMode, eEnabledOnPos As PosLinkLedgerDepositWebService.eNumEnabledOnPosSelection, eShowComplete As PosLinkLedgerDepositWebService.eNumShowCompleteSelection) As PosLinkLedgerDepositWebService.cGetLedgerDepositListResult
        ' Forwards directly to the proxy with its arguments unchanged. SOAP faults and transport
        ' errors from the base call reach the caller as thrown exceptions.
        Return m_objService.GetLedgerDepositList(szKey, iDay, iMonth, iYear, iHour, iMin, eLedgerListMode, eEnabledOnPos, eShowComplete)
    End Function

    Public Function GetLedgerDepositListByCustomer(szKey As String, iDay As Integer, iMonth As Integer, iYear As Integer, iHour As Integer, iMin As Integer, lCustomerNo As Long, eLedgerListMode As PosLinkLedgerDepositWebService.enumLedgerDepositListMode, eEnabledOnPos As PosLinkLedgerDepositWebService.eNumEnabledOnPosSelection, eShowComplete As PosLinkLedgerDepositWebService.eNumShowCompleteSelection) As PosLinkLedgerDepositWebService.cGetLedgerDepositListResult
        ' Same call as GetLedgerDepositList with a customer number added. Date and time parts are
        ' passed as separate integers, without validation here.
        Return m_objService.GetLedgerDepositListByCustomer(szKey, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, eLedgerListMode, eEnabledOnPos, eShowComplete)
    End Function

    Public Function GetLedgerDepositListByDescription(szKey As String, iDay As Integer, iMonth As Integer, iYear As Integer, eLedgerListMode As PosLinkLedgerDepositWebService.enumLedgerDepositListMode, eEnabledOnPos As PosLinkLedgerDepositWebService.eNumEnabledOnPosSelection, szDescription As String) As PosLinkLedgerDepositWebService.cGetLedgerDepositListResult
        ' Takes a date with no hour or minute and filters by description text. The text is passed
        ' through as given.
        Return m_objService.GetLedgerDepositListByDescription(szKey, iDay, iMonth, iYear, eLedgerListMode, eEnabledOnPos, szDescription)
    End Function

    Public Function CreateLedgerForCustomer(szKey As String, lCustomerNo As Long, iYear As Integer, iMonth As Integer, iDay As Integer) As PosLinkLedgerDepositWebService.cCreateLedgerForCustomerResult
        ' The date arguments are given in year, month, day order here, unlike the day-first order
        ' of the other methods.
        Return m_objService.CreateLedgerForCustomer(szKey, lCustomerNo, iYear, iMonth, iDay)

    End Function

    Public Function ServiceTest(szKey As String) As PosLinkLedgerDepositWebService.cServiceTestResult
        ' Sends only the key. Useful for checking the Url, Timeout and authorization settings
        ' before making real calls.
        Return m_objService.ServiceTest(szKey)
    End Function

    Public Function PosLinkAddTransactionDetails(szKey As String, iDay As Integer, iMonth As Integer, iYear As Integer, sFileName As String, arrBuff As Byte(), lDataLength As Long) As PosLinkLedgerDepositWebService.cServiceCallResult
        ' The buffer and lDataLength are passed side by side. Nothing here compares the length
        ' with arrBuff.Length.
        Return m_objService.PosLinkAddTransactionDetails(szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength)
    End Function

    Public Function AddNewLedgerDeposit(szKey As String, iDay As Integer, iMonth As Integer, iYear As Integer, iHour As Integer, iMin As Integer, lClerkID As Long, szClerkDesc As String, dValue As Double, objRec As PosLinkLedgerDepositWebService.cLedgerDepositListRec, eUseType As PosLinkLedgerDepositWebService.eLedgerDepositTakeUseType, iMediaNo As Integer, bFromPos As Boolean, bRefund As Boolean, szCurrency As String) As PosLinkLedgerDepositWebService.cLedgerDepositResult
        ' The amount, currency and flags are sent exactly as given, with no rounding or checks in
        ' this wrapper.
        Return m_objService.AddNewLedgerDeposit(szKey, iDay, iMonth, iYear, iHour, iMin, lClerkID, szClerkDesc, dValue, objRec, eUseType, iMediaNo, bFromPos, bRefund, szCurrency)
    End Function

    Public Function RemoveLedgerDeposit(szKey As String, lDetID As Long, iDay As Integer, iMonth As Integer, iYear As Integer, iHour As Integer, iMin As Integer, szCurrency As String) As PosLinkLedgerDepositWebService.cLedgerDepositResult
        ' Removes the deposit identified by lDetID. The date, time and currency are forwarded
        ' unchanged.
        Return m_objService.RemoveLedgerDeposit(szKey, lDetID, iDay, iMonth, iYear, iHour, iMin, szCurrency)
    End Function

End Class
End Namespace
