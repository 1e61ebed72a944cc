' Wraps a generated SOAP client for a cashless service behind a class whose constructor creates
' the client and whose properties and methods forward to it. Each public operation passes its
' arguments straight to the nested client and returns the service's result type unchanged. The
' nested client hooks into the SOAP pipeline in three places. It wraps the request writer so the
' outgoing XML can be read back, and it loads each response, keeps it as indented text and passes
' it on with its first s:Header element cut out. It also gives every HTTP request the keep-alive,
' chunking, Basic authorization and connection-limit settings held in its fields, and the latest
' request and response text stay on the instance until the next call overwrites them.
Imports System.Net
Imports System.IO
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml

Namespace SoapApis
Public Class cPosLinkCashLessSoapRequests


    ''' <summary>
    ''' Created in the constructor and set to Nothing only by Dispose; the property accessors check
    ''' for Nothing and fall back to empty or default values, while the service calls below do not
    ''' check.
    ''' </summary>
    Private m_objService As cPosLinkCashLessService = Nothing

    Public Sub New()

        m_objService = New cPosLinkCashLessService()
    End Sub
    ''' <summary>
    ''' Once the client is disposed the getter returns an empty string and the setter is ignored.
    ''' </summary>
    Public Property Url() As String
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.Url
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As System.String)
            If Not (m_objService Is Nothing) Then
                m_objService.Url = value
            End If
        End Set

    End Property
    ''' <summary>
    ''' Any exception raised by the client's Abort is swallowed, so it never reaches the caller,
    ''' whether or not a request was in progress.
    ''' </summary>
    Public Sub Abort()
        If (m_objService IsNot Nothing) Then
            Try
                m_objService.Abort()
            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Only shortens the idle time of the service point used by the last request; the nested
    ''' KillConnections decides whether anything happens.
    ''' </summary>
    Public Sub KillConnections()
        If (m_objService IsNot Nothing) Then
            m_objService.KillConnections()
        End If

    End Sub
    Public Property UserAgent() As String
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.UserAgent
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As System.String)
            If (m_objService IsNot Nothing) Then
                ' A value the client rejects is dropped and the previous user agent stays in
                ' place.
                Try
                    m_objService.UserAgent = value
                Catch ex As Exception

                End Try
            End If
        End Set

    End Property
    ''' <summary>
    ''' The string is later sent after "Basic " in an Authorization header on each HTTP request,
    ''' with no encoding applied here; an empty string sends no header.
    ''' </summary>
    Public Property AuthHeader() As String
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.AuthHeader
            Else
                Return String.Empty
            End If
        End Get
        Set(ByVal value As System.String)
            If (m_objService IsNot Nothing) Then
                Try
                    m_objService.AuthHeader = value
                Catch ex As Exception

                End Try
            End If
        End Set

    End Property
    Public Property Timeout() As Int32
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.Timeout
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As System.Int32)
            If (m_objService IsNot Nothing) Then
                ' A failed set is swallowed and the client keeps its old timeout.
                Try
                    m_objService.Timeout = value
                Catch ex As Exception

                End Try
            End If
        End Set

    End Property

    ''' <summary>
    ''' Stored on the nested client and copied onto each HttpWebRequest only when that request is
    ''' created, so a change applies from the next call on.
    ''' </summary>
    Public Property SendChunked() As Boolean
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.SendChunked
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If (m_objService IsNot Nothing) Then
                m_objService.SendChunked = value
            End If
        End Set

    End Property
    ''' <summary>
    ''' Defaults to True from the nested constructor and, like chunking, is applied when each
    ''' request is built.
    ''' </summary>
    Public Property KeepAliveService() As Boolean
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.KeepAliveService
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If (m_objService IsNot Nothing) Then
                m_objService.KeepAliveService = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Returns Nothing after Dispose; a proxy the client refuses is ignored without any error.
    ''' </summary>
    Public Property Proxy() As IWebProxy
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.Proxy
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As IWebProxy)
            If (m_objService IsNot Nothing) Then
                Try
                    m_objService.Proxy = value
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property
    

    ''' <summary>
    ''' Text of the most recent outgoing message, empty before the first call; the nested property
    ''' turns escaped angle brackets back into literal ones.
    ''' </summary>
    Public ReadOnly Property GetRequestXml() As String
        Get

            If (m_objService IsNot Nothing) Then
                Return m_objService.GetRequestXml
            Else
                Return String.Empty
            End If
        End Get
    End Property
    ''' <summary>
    ''' Indented text of the most recent response, SOAP header included; empty before the first
    ''' response or after one that failed to load.
    ''' </summary>
    Public ReadOnly Property GetResponseXml() As String
        Get
            If (m_objService IsNot Nothing) Then
                Return m_objService.GetResponseXml
            Else
                Return String.Empty
            End If
        End Get
    End Property        

     

    ''' <summary>
    ''' Clearing the reference makes a second Dispose do nothing; afterwards the properties return
    ''' defaults, but the service methods below must not be called because they use m_objService
    ''' without a check.
    ''' </summary>
    Public Sub Dispose()
        If (Not m_objService Is Nothing) Then
            m_objService.Dispose()
            m_objService = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The service methods forward their arguments unchanged and return whatever the client
    ''' returns; SOAP faults and transport errors from the client are not caught here and reach the
    ''' caller.
    ''' </summary>
    Public Function ServiceTest(ByVal szToken As String, ByVal szUserName As String, ByVal szPassword As String) As PosLinkCashLessService.cServiceTestResult
        Return m_objService.ServiceTest(szToken, szUserName, szPassword)
    End Function

    Public Function RequestToken(ByVal szData As String) As PosLinkCashLessService.cRequestCashLessTokenResult
        Return m_objService.RequestToken(szData)
    End Function

    Public Function GetCardDetails(ByVal szToken As String, ByVal szCardNo As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer) As PosLinkCashLessService.cGetCardDetailsResult
        Return m_objService.GetCardDetails(szToken, szCardNo, iBusDay, iBusMonth, iBusYear)
    End Function

    ''' <summary>
    ''' Date and time travel as separate day, month, year, hour and minute integers, and no range
    ''' check is done on them here.
    ''' </summary>
    Public Function CreditDebitFund(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransNo As Integer, ByVal iFundNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal lSubCustomerNo As Long, ByVal eTransType As PosLinkCashLessService.enumTransType, ByVal eTransSource As PosLinkCashLessService.enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal lMediaNo As Long, ByVal szLinkedTransGUID As String) As PosLinkCashLessService.cCreditDebitFundResult
        Return m_objService.CreditDebitFund(szToken, szTransGUID, iSubTransNo, iFundNo, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, lSubCustomerNo, eTransType, eTransSource, iReasonCode, dValue, lMediaNo, szLinkedTransGUID)
    End Function

    ''' <summary>
    ''' arrBuff and lDataLength are passed on separately, and nothing here checks that the length
    ''' agrees with the array.
    ''' </summary>
    Public Function AddTransactionDetails(ByVal szToken As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, ByVal arrBuff As Byte(), ByVal lDataLength As Long) As PosLinkCashLessService.cAddTransactionDetailsResult
        Return m_objService.AddTransactionDetails(szToken, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength)
    End Function

    Public Function CreditDebitMultiFund(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransNo As Integer, ByVal arrFunds As PosLinkCashLessService.cUseFundRec(), ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal lCustomerNo As Long, ByVal lSubCustomerNo As Long, ByVal eTransType As PosLinkCashLessService.enumTransType, ByVal eTransSource As PosLinkCashLessService.enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal szLinkedTransGUID As String) As PosLinkCashLessService.cCreditDebitMultiFundResult
        Return m_objService.CreditDebitMultiFund(szToken, szTransGUID, iSubTransNo, arrFunds, iDay, iMonth, iYear, iHour, iMin, lCustomerNo, lSubCustomerNo, eTransType, eTransSource, iReasonCode, dValue, szLinkedTransGUID)
    End Function

    Public Function CreditDebitFundByCard(ByVal szToken As String, ByVal szTransGUID As String, ByVal iSubTransID As Integer, ByVal iFundNo As Integer, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMin As Integer, ByVal szCardno As String, ByVal eTransType As PosLinkCashLessService.enumTransType, ByVal eTransSource As PosLinkCashLessService.enumTransSource, ByVal iReasonCode As Integer, ByVal dValue As Double, ByVal lMediaNo As Long, ByVal szLinkedTransGUID As String) As PosLinkCashLessService.cCreditDebitFundResult
        Return m_objService.CreditDebitFundByCard(szToken, szTransGUID, iSubTransID, iFundNo, iDay, iMonth, iYear, iHour, iMin, szCardno, eTransType, eTransSource, iReasonCode, dValue, lMediaNo, szLinkedTransGUID)
    End Function

    ''' <summary>
    ''' Extends the generated client, overriding its SOAP writer, reader and web request hooks to
    ''' capture traffic and apply the connection settings kept in its own fields.
    ''' </summary>
    Public Class cPosLinkCashLessService
        Inherits PosLinkCashLessService.PosLinkCashLessService

        Private m_bKeepAlive As Boolean
        ''' <summary>
        ''' Default number of connections allowed per service point; a value of zero or less leaves
        ''' the service point's limit untouched.
        ''' </summary>
        Private m_iConnectionLimit As Int32 = 6
        Private m_bSendChunked As Boolean
        Private m_szAuthHeader As String = String.Empty
        ''' <summary>
        ''' Service point of the last HttpWebRequest created, kept so KillConnections can shorten
        ''' its idle time later.
        ''' </summary>
        Private m_objSerivePoint As System.Net.ServicePoint
        ''' <summary>
        ''' Replaced for every outgoing message, so it reflects only the latest request.
        ''' </summary>
        Private m_objXmlWriter As XmlWriterSpy
        ''' <summary>
        ''' Overwritten by every response and cleared when a response fails to load.
        ''' </summary>
        Private m_sResponse As String = String.Empty

        ''' <summary>
        ''' Strings handed to each new request writer in the order they were added; they remain
        ''' until ClearHeaders, so they go into every following call.
        ''' </summary>
        Private m_arrHeaders As New ArrayList

        Public Sub ClearHeaders()
            m_arrHeaders.Clear()
        End Sub
        Public Sub AddHeader(ByVal szHeader As String)
            m_arrHeaders.Add(szHeader)
        End Sub
        ''' <summary>
        ''' The pipeline calls this once per outgoing message; the base writer is wrapped so its
        ''' output can be read back through GetRequestXml.
        ''' </summary>
        Protected Overrides Function GetWriterForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter


            m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))

            For Each szHeader As String In m_arrHeaders

                m_objXmlWriter.AddHeader(szHeader)

            Next

            Return m_objXmlWriter


        End Function

        ''' <summary>
        ''' Reads the whole response into an XmlDocument and keeps an indented copy in m_sResponse.
        ''' It then returns a new reader over the compact InnerXml with the first s:Header element
        ''' removed, so the base deserializer sees the body without that header.
        ''' </summary>
        Protected Overrides Function GetReaderForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlReader
            Dim objReader As XmlReader
            objReader = MyBase.GetReaderForMessage(message, bufferSize)
            Dim objDoc As New XmlDocument

            Try
                ' If loading fails, the load error is passed on to the caller.
                objDoc.Load(objReader)
            Catch ex As Exception
                ' Cleared before rethrowing so GetResponseXml does not go on showing the previous
                ' call's response.
                m_sResponse = String.Empty
                Throw
            End Try


            ' This indented copy is what GetResponseXml returns, and it still holds the header
            ' that is removed further down.
            Dim objWriter As New StringWriter
            Dim objXmlTextWriter As New XmlTextWriter(objWriter)
            objXmlTextWriter.Formatting = System.Xml.Formatting.Indented
            objDoc.WriteTo(objXmlTextWriter)

            m_sResponse = objWriter.ToString

            objWriter.Close()
            objWriter.Dispose()

            objXmlTextWriter.Close()

            ' The compact XML that is handed back to the pipeline; an empty result is returned as
            ' it is.
            Dim sXML As String = objDoc.InnerXml.ToString

            If (sXML IsNot Nothing AndAlso sXML.Length > 0) Then

                Dim szEndTag As String = "</s:Header>"

                ' Matching is on literal text, so only a header written with the s prefix and no
                ' attributes is found, and only its first occurrence.
                Dim iHaederIndex As Integer = sXML.IndexOf("<s:Header>")
                Dim iMatchIndex As Integer = sXML.IndexOf(szEndTag)

                ' Example: "<s:Header>" at index 40 and "</s:Header>" at 90 give 50; adding 11 for
                ' the end tag removes 61 characters, index 40 through 100.
                Dim iRemoveCount As Integer = iMatchIndex - iHaederIndex

                ' If either tag is absent the XML passes on unchanged.
                If (iHaederIndex > -1 AndAlso iMatchIndex > -1) Then
                    iRemoveCount = iRemoveCount + szEndTag.Length

                    sXML = sXML.Remove(iHaederIndex, iRemoveCount)

                End If

            End If


            ' A fresh reader over the string is needed because Load has already consumed the base
            ' reader.
            Return XmlReader.Create(New StringReader(sXML))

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
                    ' For example "&lt;a&gt;" becomes "<a>"; other entities such as &amp; are left
                    ' as they are.
                    Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End If
            End Get
        End Property

        ''' <summary>
        ''' Called for each request the client sends; the settings apply only when the request is an
        ''' HttpWebRequest, and any other request type passes through untouched.
        ''' </summary>
        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest

            Dim objWebRequest As WebRequest = MyBase.GetWebRequest(uri)


            If (objWebRequest IsNot Nothing AndAlso TypeOf objWebRequest Is System.Net.HttpWebRequest) Then


                Dim objHttpWebRequest As HttpWebRequest = objWebRequest

                objHttpWebRequest.KeepAlive = m_bKeepAlive
                objHttpWebRequest.SendChunked = m_bSendChunked

                If (Not String.IsNullOrEmpty(m_szAuthHeader)) Then


                    Try

                        ' If adding the header fails, the error is swallowed and the request goes
                        ' out without it.
                        objHttpWebRequest.Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                    Catch ex As Exception

                    End Try

                End If


                ' A service point is shared by requests to the same host, so changing its limit
                ' also affects other clients of that host.
                m_objSerivePoint = objHttpWebRequest.ServicePoint
                If (Me.ConnectionLimit > 0 AndAlso m_objSerivePoint IsNot Nothing) Then

                    If (m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit) Then
                        m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
                    End If

                    ' Sleep(0) only gives up the rest of the thread's time slice; it does not wait
                    ' for a connection to free.
                    If (m_objSerivePoint.CurrentConnections = ConnectionLimit) Then
                        System.Threading.Thread.Sleep(0)
                    End If

                End If



            End If
            Return objWebRequest
        End Function
        ''' <summary>
        ''' Returns the base response unchanged.
        ''' </summary>
        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse

            Dim objResponse As System.Net.WebResponse = MyBase.GetWebResponse(request)


            Return objResponse

        End Function
        ''' <summary>
        ''' Acts only after a request has captured a service point that still has open connections;
        ''' it lets idle connections close sooner rather than closing them at once.
        ''' </summary>
        Public Sub KillConnections()

            If (m_objSerivePoint IsNot Nothing) Then
                If (m_objSerivePoint.CurrentConnections > 0) Then
                    m_objSerivePoint.MaxIdleTime = 100 'ms idle time before close the connection 
                End If
            End If

        End Sub
        ''' <summary>
        ''' Forwards to the base class; this class holds nothing else that needs releasing.
        ''' </summary>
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
            Set(ByVal value As System.String)
                m_szAuthHeader = value
            End Set
        End Property

        ''' <summary>
        ''' Only keep-alive departs from its field default; chunking stays off and no authorization
        ''' header is sent until the properties change them.
        ''' </summary>
        Public Sub New()
            'here we make sure that keepalive is set.
            m_bKeepAlive = True
        End Sub


    End Class
End Class
End Namespace
