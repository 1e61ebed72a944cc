' Wraps a generated SOAP client proxy for a loyalty web service so that callers can set the
' endpoint, HTTP options and credentials and then invoke the remote operations through one object.
' The outer class owns a single instance of the nested subclass, forwards every request method to
' it, and guards its settings properties against that instance having been disposed. The nested
' subclass hooks the proxy's pipeline: GetWebRequest applies keep-alive, chunking, Basic
' authorization and a connection limit to each HTTP request; GetWriterForMessage records the
' outgoing envelope; GetReaderForMessage records an indented copy of the reply and strips its SOAP
' header before deserialization. A setting must be made before a call for that call to use it, and
' the recorded request and response XML describe only the most recent call.
#Region "Imports"

Imports System
Imports System.IO
Imports System.Net
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

Imports SoapApis.PosLinkLoyaltyWebService

#End Region

Namespace SoapApis

Public Class cPosLinkLoyaltySoapRequests

    ''' <summary>
    ''' The inner service is created here, so m_objService is Nothing only after Dispose. The null
    ''' checks in the settings properties exist for that state.
    ''' </summary>
    Public Sub New()
        m_objService = New cPosLinkLoyaltyService
    End Sub

#Region "Service methods & properties"

    ''' <summary>
    ''' This is the only reference to the proxy. The request methods at the end of the class use it
    ''' without a null check, so they must not be called after Dispose.
    ''' </summary>
    Private m_objService As cPosLinkLoyaltyService = Nothing

    ''' <summary>
    ''' Reads and writes the proxy's endpoint address. After Dispose the getter returns an empty
    ''' string and the setter does nothing.
    ''' </summary>
    Public Property Url() As String
        Get
            If m_objService Is Nothing Then
                Return String.Empty
            Else
                Return m_objService.Url
            End If
        End Get
        Set(value As String)
            If Not m_objService Is Nothing Then
                m_objService.Url = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Cancels a pending request on the proxy. Any exception raised while aborting is discarded, so
    ''' Abort never throws to the caller.
    ''' </summary>
    Public Sub Abort()
        If Not m_objService Is Nothing Then
            Try
                m_objService.Abort()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike Abort, this does not catch exceptions. It only shortens the idle time on the service
    ''' point used by the last request; see the inner KillConnections.
    ''' </summary>
    Public Sub KillConnections()
        If Not m_objService Is Nothing Then
            m_objService.KillConnections()
        End If
    End Sub

    Public Property UserAgent() As String
        Get
            If m_objService Is Nothing Then
                Return String.Empty
            Else
                Return m_objService.UserAgent
            End If
        End Get
        Set(value As String)
            If Not m_objService Is Nothing Then
                ' An exception from the proxy's setter is discarded and does not reach the caller.
                ' The same pattern is used by AuthHeader, Timeout and Proxy.
                Try : m_objService.UserAgent = value : Catch ex As Exception : End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' The inner class only stores this value. It is sent as a Basic Authorization header when
    ''' GetWebRequest builds the next HTTP request, so changing it does not affect a request already
    ''' created.
    ''' </summary>
    Public Property AuthHeader() As String
        Get
            If m_objService Is Nothing Then
                Return String.Empty
            Else
                Return m_objService.AuthHeader
            End If
        End Get
        Set(value As String)
            If Not m_objService Is Nothing Then
                Try : m_objService.AuthHeader = value : Catch ex As Exception : End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps to the proxy's request timeout in milliseconds, as defined by WebClientProtocol. It
    ''' returns 0 after Dispose.
    ''' </summary>
    Public Property Timeout() As Integer
        Get
            If m_objService Is Nothing Then
                Return 0
            Else
                Return m_objService.Timeout
            End If
        End Get
        Set(value As Integer)
            If Not m_objService Is Nothing Then
                Try : m_objService.Timeout = value : Catch ex As Exception : End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' SendChunked and KeepAliveService only store flags in the inner class. They take effect when
    ''' GetWebRequest copies them onto the next HttpWebRequest.
    ''' </summary>
    Public Property SendChunked() As Boolean
        Get
            If m_objService Is Nothing Then
                Return False
            Else
                Return m_objService.SendChunked
            End If
        End Get
        Set(value As Boolean)
            If Not m_objService Is Nothing Then
                m_objService.SendChunked = value
            End If
        End Set
    End Property

    Public Property KeepAliveService() As Boolean
        Get
            If m_objService Is Nothing Then
                Return False
            Else
                Return m_objService.KeepAliveService
            End If
        End Get
        Set(value As Boolean)
            If Not m_objService Is Nothing Then
                m_objService.KeepAliveService = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Passes straight through to the proxy's own Proxy property. It returns Nothing after Dispose.
    ''' </summary>
    Public Property Proxy() As IWebProxy
        Get
            If m_objService Is Nothing Then
                Return Nothing
            Else
                Return m_objService.Proxy
            End If
        End Get
        Set(value As IWebProxy)
            If Not m_objService Is Nothing Then
                Try : m_objService.Proxy = value : Catch ex As Exception : End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Returns the envelope recorded while the last request was written. It is empty before the
    ''' first call and after Dispose.
    ''' </summary>
    Public ReadOnly Property GetRequestXml() As String
        Get
            If m_objService Is Nothing Then
                Return String.Empty
            Else
                Return m_objService.GetRequestXml
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns the indented reply text from the last call. It is empty if that reply failed to load
    ''' as XML.
    ''' </summary>
    Public ReadOnly Property GetResponseXml() As String
        Get
            If m_objService Is Nothing Then
                Return String.Empty
            Else
                Return m_objService.GetResponseXml
            End If
        End Get
    End Property

    ''' <summary>
    ''' Disposes the proxy and drops the reference. After this, property reads return their empty
    ''' defaults and setters are ignored; a second call does nothing.
    ''' </summary>
    Public Sub Dispose()
        If Not m_objService Is Nothing Then
            m_objService.Dispose()
            m_objService = Nothing
        End If
    End Sub

#End Region

#Region "Custom Service Class"

    ''' <summary>
    ''' Subclass of the generated proxy that intercepts request creation and message writing and
    ''' reading. Its fields hold the per-request settings and the last captured request and
    ''' response.
    ''' </summary>
    Public Class cPosLinkLoyaltyService
        Inherits PosLinkLoyaltyService

#Region "Custom Member Methods & Events"

        ''' <summary>
        ''' Empties the list of extra header strings, so requests after this carry none.
        ''' </summary>
        Public Sub ClearHeaders()
            m_arrHeaders.Clear()
        End Sub

        ''' <summary>
        ''' Strings kept in m_arrHeaders are handed to each new writer spy in GetWriterForMessage.
        ''' They therefore go onto every following request until ClearHeaders runs, and duplicates
        ''' are kept as added.
        ''' </summary>
        Public Sub AddHeader(ByVal szHeader As String)
            m_arrHeaders.Add(szHeader)
        End Sub

        ''' <summary>
        ''' The base writer is wrapped in an XmlWriterSpy and stored in m_objXmlWriter, replacing
        ''' the previous call's spy. This is why GetRequestXml refers to the latest request only.
        ''' </summary>
        Protected Overrides Function GetWriterForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter
            m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))
            For Each szHeader As String In m_arrHeaders
                m_objXmlWriter.AddHeader(szHeader)
            Next
            Return m_objXmlWriter
        End Function

        Protected Overrides Function GetReaderForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlReader
            ' The whole reply is loaded into an XmlDocument first. An XmlReader is forward-only,
            ' and the content is needed twice: once for the stored copy and once for
            ' deserialization.
            Dim objReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)

            'read in using reader
            Dim objDoc As New XmlDocument
            ' A response that fails to load clears the recorded response, and the load error is
            ' passed on to the caller.
            Try
                objDoc.Load(objReader)
            Catch ex As Exception
                m_sResponse = String.Empty
                Throw
            End Try

            'write out using writer
            Dim objStringWriter As New StringWriter
            ' Indented formatting applies only to the copy stored for GetResponseXml. The reader
            ' handed back below is built from InnerXml instead.
            Dim objXmlWriter As New XmlTextWriter(objStringWriter)
            objXmlWriter.Formatting = Formatting.Indented
            objDoc.WriteTo(objXmlWriter)
            m_sResponse = objStringWriter.ToString

            'close
            objStringWriter.Close()
            ' The writer spy keeps its own text, but these local writers are closed and released
            ' here because nothing else holds them.
            objStringWriter.Dispose()
            objXmlWriter.Close()

            ' If the serialized document is empty, the header removal is skipped and the returned
            ' reader covers an empty string.
            Dim szXml As String = objDoc.InnerXml.ToString
            If (Not szXml Is Nothing) AndAlso szXml.Length > 0 Then
                'remove headers start tag up to first </s:Header> element
                Dim szHeaderEndTag As String = "</s:Header>"
                ' Example: for "<s:Envelope><s:Header><a/></s:Header><s:Body>…", the start is 12
                ' and the end is 26, giving a length of 14. Adding the 11 characters of the end
                ' tag gives 25, and removing 25 characters from position 12 leaves
                ' "<s:Envelope><s:Body>…".
                Dim iHeadersStart As Integer = szXml.IndexOf("<s:Header>")
                Dim iHeadersEnd As Integer = szXml.IndexOf(szHeaderEndTag)
                Dim iLength As Integer = iHeadersEnd - iHeadersStart
                ' If either tag is missing, the text is left as it is. Only the first header block
                ' is removed, and only the literal "s" prefix without attributes is matched.
                If iHeadersStart > -1 AndAlso iHeadersEnd > -1 Then
                    iLength += szHeaderEndTag.Length
                    szXml = szXml.Remove(iHeadersStart, iLength)
                End If
            End If

            ' A fresh reader over the edited text is returned, so the base deserializer sees the
            ' envelope without its header.
            Return XmlReader.Create(New StringReader(szXml))

        End Function

#End Region

#Region "public properties"

        'for retrieving the last request/response messages
        Private m_objXmlWriter As XmlWriterSpy
        ''' <summary>
        ''' Set to empty by the constructor and cleared again when a reply fails to load, so
        ''' GetResponseXml never returns a stale reply after such a failure.
        ''' </summary>
        Private m_sResponse As String

        Public ReadOnly Property GetResponseXml() As String
            Get
                If m_sResponse Is Nothing Then
                    Return String.Empty
                Else
                    Return m_sResponse
                End If
            End Get
        End Property

        ''' <summary>
        ''' Returns the spy's recorded text with "&amp;gt;" and "&amp;lt;" turned back into "&gt;"
        ''' and "&lt;". It returns empty until the first request has been written.
        ''' </summary>
        Public ReadOnly Property GetRequestXml() As String
            Get
                If m_objXmlWriter Is Nothing Then
                    Return String.Empty
                Else
                    'need to decode this
                    Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End If
            End Get
        End Property

#End Region

#Region "Functions"

        ''' <summary>
        ''' Called by the base proxy for each outgoing call. It applies the stored settings to the
        ''' request before any data is sent, so changes made between calls take effect on the next
        ''' one.
        ''' </summary>
        Protected Overrides Function GetWebRequest(uri As Uri) As System.Net.WebRequest

            Dim objWebRequest As WebRequest = MyBase.GetWebRequest(uri)

            ' If the base returns no request, there is nothing to configure and Nothing is passed
            ' on.
            If objWebRequest Is Nothing Then : Return Nothing : End If

            ' This is an exact type comparison. A subclass of HttpWebRequest, or any other request
            ' type, is returned unchanged without these settings.
            If GetType(HttpWebRequest) Is objWebRequest.GetType Then

                DirectCast(objWebRequest, HttpWebRequest).KeepAlive = m_bKeepAlive

                DirectCast(objWebRequest, HttpWebRequest).SendChunked = m_bSendChunked

                ' AuthHeader must hold the already encoded credentials, since it is appended after
                ' "Basic " as is. An empty string or Nothing sends no Authorization header.
                If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                    Try
                        ' A failure while adding the header is discarded, and the request then
                        ' goes out without authorization.
                        DirectCast(objWebRequest, HttpWebRequest).Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                    Catch ex As Exception
                    End Try
                End If

                ' Kept for KillConnections. ServicePointManager shares one ServicePoint among
                ' requests to the same scheme, host and port, so the limit set below also applies
                ' to other clients of that endpoint.
                m_objSerivePoint = DirectCast(objWebRequest, HttpWebRequest).ServicePoint

                ' A limit of zero or less leaves the service point's own limit untouched. The
                ' default from the constructor is 6.
                If Me.ConnectionLimit > 0 AndAlso (Not m_objSerivePoint Is Nothing) Then

                    'there is also ServicePoint.CloseConnectionGroup
                    If m_objSerivePoint.ConnectionLimit <> Me.ConnectionLimit Then
                        m_objSerivePoint.ConnectionLimit = Me.ConnectionLimit
                    End If

                    ' When the service point already has as many connections as the limit, the
                    ' thread gives up the rest of its time slice once and then returns. It does
                    ' not wait for a connection to become free.
                    If m_objSerivePoint.CurrentConnections = Me.ConnectionLimit Then
                        System.Threading.Thread.Sleep(0)
                    End If

                End If
            End If

            Return objWebRequest

        End Function

        Protected Overrides Function GetWebResponse(request As System.Net.WebRequest) As System.Net.WebResponse
            ' Passes through to the base without changes. The reply is captured later, in
            ' GetReaderForMessage.
            Return MyBase.GetWebResponse(request)
        End Function

        ''' <summary>
        ''' Sets MaxIdleTime to 100 milliseconds so that the service point closes connections left
        ''' idle longer than that. It does nothing before the first request or when no connections
        ''' are open, and the shorter idle time stays on the shared service point afterwards.
        ''' </summary>
        Public Sub KillConnections()

            If Not m_objSerivePoint Is Nothing AndAlso m_objSerivePoint.CurrentConnections > 0 Then
                m_objSerivePoint.MaxIdleTime = 100
            End If

        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            ' Only the base cleanup runs; the recorded XML and header list stay on the object.
            MyBase.Dispose(disposing)
        End Sub

#End Region

#Region "Member variables & properties"

        Private m_bKeepAlive As Boolean
        ''' <summary>
        ''' Defaults to True from the constructor and is copied onto HttpWebRequest.KeepAlive for
        ''' each request.
        ''' </summary>
        Property KeepAliveService() As Boolean
            Get
                Return m_bKeepAlive
            End Get
            Set(value As Boolean)
                m_bKeepAlive = value
            End Set
        End Property

        Private m_iConnectionLimit As Integer

        ''' <summary>
        ''' Defaults to 6. The outer class does not expose it, so only code holding the inner
        ''' instance can change it.
        ''' </summary>
        Public Property ConnectionLimit() As Integer
            Get
                Return m_iConnectionLimit
            End Get
            Set(value As Integer)
                m_iConnectionLimit = value
            End Set
        End Property

        Private m_bSendChunked As Boolean

        Public Property SendChunked() As Boolean
            Get
                Return m_bSendChunked
            End Get
            Set(value As Boolean)
                m_bSendChunked = value
            End Set
        End Property

        ''' <summary>
        ''' Starts empty, so no Authorization header is sent until a value is assigned.
        ''' </summary>
        Private m_szAuthHeader As String = String.Empty

        Public Property AuthHeader() As String
            Get
                Return m_szAuthHeader
            End Get
            Set(value As String)
                m_szAuthHeader = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the service point of the most recent HTTP request and is replaced on each call to
        ''' GetWebRequest.
        ''' </summary>
        Private m_objSerivePoint As ServicePoint

        Private m_arrHeaders As New ArrayList()

#End Region

#Region "New & Construction"

        ''' <summary>
        ''' A new instance keeps connections alive, allows six connections per endpoint, sends
        ''' unchunked requests and reports an empty response.
        ''' </summary>
        Public Sub New()
            'defaults
            m_iConnectionLimit = 6
            m_sResponse = String.Empty
            m_bKeepAlive = True
        End Sub

#End Region

    End Class

#End Region

#Region "GetAdjustmentCode"
    ''' <summary>
    ''' Each request method from here on forwards its arguments unchanged to the proxy method of the
    ''' same name and returns that method's result. Exceptions from the call, such as SoapException
    ''' or WebException, reach the caller unhandled.
    ''' </summary>
    Public Function GetAdjustmentCode(szKey As String, szDescription As String) As cGetCylanixAdjustmentCodeResult
        Return m_objService.GetAdjustmentCode(szKey, szDescription)
    End Function
#End Region
#Region "GetCustomerTransactions"
    Public Function GetCustomerTransactions(szKey As String, lCustomerNo As Long, szLocation As String) As cGetCustomerTransactionsResult
        Return m_objService.GetCustomerTransactions(szKey, lCustomerNo, szLocation)
    End Function
#End Region
#Region "GetCustomerTransactionsDetail"
    Public Function GetCustomerTransactionsDetail(szKey As String, lHeadID As Long) As cGetCustomerTransactionsDetailResult
        Return m_objService.GetCustomerTransactionsDetail(szKey, lHeadID)
    End Function
#End Region
#Region "GetGivexPromoCodes"
    Public Function GetGivexPromoCodes(szKey As String, szCardNo As String) As cGetGivexPromoCodesResult
        Return m_objService.GetGivexPromoCodes(szKey, szCardNo)
    End Function
#End Region
#Region "GetCodes"
    Public Function GetCodes(szKey As String, szCodeGroup As String) As cGetCodesResult
        Return m_objService.GetCodes(szKey, szCodeGroup)
    End Function
#End Region
#Region "UsePointsReward"
    ''' <summary>
    ''' Dates travel as separate day, month and year integers and are passed in the order given,
    ''' without any checking.
    ''' </summary>
    Public Function PosLinkUsePointsReward(szKey As String, szCardNo As String, lCustomerNo As Long, lPointsUse As Long, lRewardNo As Long, iBusDay As Integer, iBusMonth As Integer, iBusYear As Integer, bWasOffLine As Boolean, bFromFile As Boolean, lReverseID As Long) As cRedeemStruct
        Return m_objService.PosLinkUsePointsReward(szKey, szCardNo, lCustomerNo, lPointsUse, lRewardNo, iBusDay, iBusMonth, iBusYear, bWasOffLine, bFromFile, lReverseID)
    End Function
#End Region
#Region "ReverseRenewLoyaltyCard"
    Public Function ReverseRenewLoyaltyCard(szKey As String, lClerkID As Long, dPLUValue As Double, szCardNo As String, iDateIssued_Day As Integer, iDateIssued_Month As Integer, iDateIssued_Year As Integer, bEnabled As Boolean, iDateExpired_Day As Integer, iDateExpired_Month As Integer, iDateExpired_Year As Integer, lSchemeNo As Long) As cReverseRenewLoyaltyCardResult
        Return m_objService.ReverseRenewLoyaltyCard(szKey, lClerkID, dPLUValue, szCardNo, iDateIssued_Day, iDateIssued_Month, iDateIssued_Year, bEnabled, iDateExpired_Day, iDateExpired_Month, iDateExpired_Year, lSchemeNo)
    End Function
#End Region
#Region "RenewLoyaltyCard"
    Public Function RenewLoyaltyCard(szKey As String, lClerkID As Long, dPLUValue As Double, szCardNo As String, iDay As Integer, iMonth As Integer, iYear As Integer, bCheckOnly As Boolean, bAllowNonExpiredCard As Boolean, bAddRemainingDays As Boolean) As cRenewLoyaltyCardResult
        Return m_objService.RenewLoyaltyCard(szKey, lClerkID, dPLUValue, szCardNo, iDay, iMonth, iYear, bCheckOnly, bAllowNonExpiredCard, bAddRemainingDays)
    End Function
#End Region

#Region "GetCardDetailsSimple"
    Public Function PosLinkGetCardDetailsSimple(szKey As String, sCardNo As String) As cCardRec
        Return m_objService.PosLinkGetCardDetailsSimple(szKey, sCardNo)
    End Function
#End Region

#Region "GetCardDetails"
    Function PosLinkGetCardDetails(ByVal szKey As String, ByVal sCardNo As String, ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bAllowAddCardIfNotFound As Boolean, ByVal lClerkID As Long) As PosLinkLoyaltyWebService.cCardRec

        ' Assigning to the function name returns the value in the same way as the Return
        ' statements used elsewhere.
        PosLinkGetCardDetails = _
            m_objService.PosLinkGetCardDetails(szKey, sCardNo, iBusDay, iBusMonth, iBusYear, bAllowAddCardIfNotFound, lClerkID)

    End Function
#End Region

#Region "GetCustomerCards"
    Function PosLinkGetCustomerCards(ByVal szKey As String, ByVal lCustomer As Long, ByVal bActiveOnly As Boolean, ByVal iBusDay As Integer, ByVal iBusMonth As _
Integer, ByVal iBusYear As Integer, ByVal eSchemeType As PosLinkLoyaltyWebService.eNumSchemeType) As PosLinkLoyaltyWebService.cPosLinkGetCustomerCardsResult

        PosLinkGetCustomerCards = m_objService.PosLinkGetCustomerCards(szKey, lCustomer, bActiveOnly, iBusDay, iBusMonth, iBusYear, eSchemeType)

    End Function
#End Region

#Region "GetCardDetailsByEmail"
    Function PosLinkGetCardDetailsByEmail(ByVal szKey As String, ByVal sEmailAddress As String, ByVal szFirstName As String, ByVal szLastName As String, ByVal szPhone As String, ByVal iDOBDay As Integer, ByVal iDOBMonth As Integer, ByVal iDOBYear As Integer, _
        ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bAllowAddCardIfNotFound As Boolean, ByVal lClerkID As Long) As PosLinkLoyaltyWebService.cCardRec

        PosLinkGetCardDetailsByEmail = _
            m_objService.PosLinkGetCardDetailsByEmail(szKey, sEmailAddress, szFirstName, szLastName, szPhone, iDOBDay, iDOBMonth, iDOBYear, iBusDay, iBusMonth, iBusYear, bAllowAddCardIfNotFound, lClerkID)

    End Function
#End Region

#Region "Points"
    ''' <summary>
    ''' The time of day is passed as separate hour and minute integers alongside the business date.
    ''' </summary>
    Function PosLinkUsePoints(ByVal szKey As String, ByVal szCardNo As String, ByVal lCustomerNo As Long, ByVal lSchemeNo As Long, ByVal dCashTotalRedeemed As Double, _
 ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal bWasOffLine As Boolean, ByVal bFromFile As Boolean, _
 ByVal lLineKey As Long, ByVal iHour As Integer, ByVal iMin As Integer, ByVal bIgnoreDailyCreditValue As Boolean) As PosLinkLoyaltyWebService.cRedeemStruct

        PosLinkUsePoints = m_objService.PosLinkUsePoints(szKey, szCardNo, lCustomerNo, lSchemeNo, dCashTotalRedeemed, iBusDay, iBusMonth, iBusYear, bWasOffLine, bFromFile, lLineKey, iHour, iMin, bIgnoreDailyCreditValue)

    End Function
#End Region

#Region "GainPoints"
    Function PosLinkGainPointsV2(ByVal szKey As String, ByVal szCardNo As String, _
ByVal dCashTotalSpent As Double, ByVal lBonusPoints As Long, _
ByVal iBusDay As Integer, ByVal iBusMonth As Integer, ByVal iBusYear As Integer, ByVal lSchemeNo As Long, ByVal bOffLineLoyaltyScheme As _
Boolean, ByVal lCustomerNo As Long, ByVal bFromFile As Boolean, ByVal lLineKey As Long, _
 ByVal arrBonusItems() As cLoyaltyBonusRewardRec) As PosLinkLoyaltyWebService.cRedeemStruct

        ' The bonus item array is forwarded as given; the wrapper does not inspect it or check it
        ' for Nothing.
        PosLinkGainPointsV2 = m_objService.PosLinkGainPointsV2(szKey, szCardNo, dCashTotalSpent, lBonusPoints, iBusDay, iBusMonth, iBusYear, _
        lSchemeNo, bOffLineLoyaltyScheme, lCustomerNo, bFromFile, lLineKey, arrBonusItems)

    End Function
#End Region

#Region "GetMandatoryFields"
    Public Function GetMandatoryFields(ByVal szKey As String, ByVal eType As PosLinkLoyaltyWebService.eNumMandatoryType) As PosLinkLoyaltyWebService.cGetMandatoryFieldsResult

        GetMandatoryFields = m_objService.GetMandatoryFields(szKey, eType)

    End Function
#End Region

#Region "AddStamps"
    Public Function AddStamps(ByVal szKey As String, ByVal szType As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, _
  ByVal szCardNo As String, ByVal lCustomerNo As Long, ByVal lStampOffset As Long, ByVal lStampCount As Long, ByVal lTransNo As Long) As PosLinkLoyaltyWebService.cAddStampsResult

        AddStamps = m_objService.AddStamps(szKey, szType, iDay, iMonth, iYear, szCardNo, lCustomerNo, lStampOffset, lStampCount, lTransNo)

    End Function
#End Region

#Region "Service stuff"
    Public Function AddNewCard(ByVal szKey As String, ByVal lClerkID As Long, ByVal lCustomer As Long, ByVal szCardNo As String, ByVal dPLUValue As Double, ByVal lUsedSchemeNo As Long, ByVal szSignUpCode As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer) As PosLinkLoyaltyWebService.cCardRec

        AddNewCard = m_objService.AddNewCard(szKey, lClerkID, lCustomer, szCardNo, dPLUValue, lUsedSchemeNo, szSignUpCode, iDay, iMonth, iYear)

    End Function

    Public Function TopUpCash(ByVal szKey As String, ByVal lCustomer As Long, ByVal dCashVal As Double) As PosLinkLoyaltyWebService.cServiceCallResult

        TopUpCash = m_objService.TopUpCash(szKey, lCustomer, dCashVal)

    End Function

    Public Function TopUpCashByCard(ByVal szKey As String, ByVal szCardNo As String, ByVal dCashVal As Double) As PosLinkLoyaltyWebService.cRedeemStruct

        TopUpCashByCard = m_objService.TopUpCashByCard(szKey, szCardNo, dCashVal)

    End Function

    Public Function TopUpPointsByCard(ByVal szKey As String, ByVal szCardNo As String, ByVal iPointsToAdd As Integer) As PosLinkLoyaltyWebService.cRedeemStruct

        TopUpPointsByCard = m_objService.TopUpPointsByCard(szKey, szCardNo, iPointsToAdd)

    End Function

    Public Function GetSearchFields(ByVal szKey As String, ByVal eSearchType As PosLinkLoyaltyWebService.eCustomerSearchType) As PosLinkLoyaltyWebService.cSearchOptions()

        GetSearchFields = m_objService.GetSearchFields(szKey, eSearchType)

    End Function

    Public Function GetAddressFromPostCode(ByVal szPostCode As String, ByVal bLngLatOnly As Boolean) As PosLinkLoyaltyWebService.cAddressResult

        GetAddressFromPostCode = m_objService.GetAddressFromPostCode(szPostCode, bLngLatOnly)

    End Function

    Public Function ServiceTest(szKey As String) As PosLinkLoyaltyWebService.cServiceTestResult

        ServiceTest = m_objService.ServiceTest(szKey)

    End Function

#End Region

#Region "EmployeeSearch"
    Public Function EmployeeSearch(szKey As String, arrFields As PosLinkLoyaltyWebService.cEmployeeSearchField(), lClerkID As Long, iMaxRecords As Integer) As PosLinkLoyaltyWebService.cEmployeeSearchResult
        Return m_objService.EmployeeSearch(szKey, arrFields, lClerkID, iMaxRecords)
    End Function
#End Region

#Region "OTHER"

#Region "AddEmployeeTransaction"
    Public Function AddEmployeeTransaction(szKey As String, szTransGUID As String, szEmployeeID As String, szLocation As String, iTillNo As Integer, lClerkID As Long, iSchemeNo As Integer, iDay As Integer, iMonth As Integer, iYear As Integer, iHour As Integer, iMin As Integer, iSec As Integer, eTransType As PosLinkLoyaltyWebService.eNumTransType, dTransValue As Double, eValueType As PosLinkLoyaltyWebService.eNumValueType, iQty As Integer, szRuleGUID As String) As PosLinkLoyaltyWebService.cAddEmployeeTransactionResult
        Return m_objService.AddEmployeeTransaction(szKey, szTransGUID, szEmployeeID, szLocation, iTillNo, lClerkID, iSchemeNo, iDay, iMonth, iYear, iHour, iMin, iSec, eTransType, dTransValue, eValueType, iQty, szRuleGUID)
    End Function
#End Region

#Region "AddTransactionDetailsV2"
    Public Function PosLinkAddTransactionDetailsV2(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal bDeleteFirst As Boolean, ByVal lSessionNo As Long, ByVal iCompresseType As Integer) As PosLinkLoyaltyWebService.cServiceCallResult
        ' The XmlElementAttribute on arrBuff matches the proxy's base64Binary declaration. The
        ' buffer and its stated length are passed on without any comparison between them.
        Return m_objService.PosLinkAddTransactionDetailsV2(szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, bDeleteFirst, lSessionNo, iCompresseType)
    End Function
#End Region

#Region "AddWorldPointsDetails"
    Public Function PosLinkAddWorldPointsDetails(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal sFileName As String, <XmlElementAttribute(DataType:="base64Binary")> ByVal arrBuff() As Byte, ByVal lDataLength As Long, ByVal iCompresseType As Integer) As PosLinkLoyaltyWebService.cServiceCallResult

        PosLinkAddWorldPointsDetails = m_objService.PosLinkAddWorldPointsDetails(szKey, iDay, iMonth, iYear, sFileName, arrBuff, lDataLength, iCompresseType)

    End Function
#End Region

#Region "CheckCompanyCode"
    Public Function CheckCompanyCode(szKey As String) As PosLinkLoyaltyWebService.cServiceCallResult
        Return m_objService.CheckCompanyCode(szKey)
    End Function
#End Region

#Region "CustomerSearch"
    Function CustomerSearch(ByVal szKey As String, ByVal arrSearchCriteria() As cSearchOptions, ByVal eSearchType As eCustomerSearchType, ByVal lFromCustomerNo As Long, ByVal iMaxRecs As Integer, ByVal bFilterByLocation As Boolean, bExactMatch As Boolean) As PosLinkLoyaltyWebService.cCustomerSearchResult
        Return m_objService.CustomerSearch(szKey, arrSearchCriteria, eSearchType, lFromCustomerNo, iMaxRecs, bFilterByLocation, bExactMatch)
    End Function
#End Region

#Region "GetCylanixAdjustmentCode"
    Public Function GetCylanixAdjustmentCode(ByVal szKey As String, ByVal szCode As String, ByVal szDesc As String) As PosLinkLoyaltyWebService.cGetCylanixAdjustmentCodeResult
        Return m_objService.GetCylanixAdjustmentCode(szKey, szCode, szDesc)
    End Function
#End Region

    Function GetCustomerTransactionItems(ByVal szKey As String, ByVal lCustomerNo As Long, ByVal szLocation As String, lOffsetFilter As Long, eLineTypeFilter As eNumTransLineTypes, bFilterByLineType As Boolean, iDayFrom As Integer, iMonthFrom As Integer, iYearFrom As Integer, iDayTo As Integer, iMonthTo As Integer, iYearTo As Integer) As PosLinkLoyaltyWebService.cGetCustomerTransactionItemsResult
        Return m_objService.GetCustomerTransactionItems(szKey, lCustomerNo, szLocation, lOffsetFilter, eLineTypeFilter, bFilterByLineType, iDayFrom, iMonthFrom, iYearFrom, iDayTo, iMonthTo, iYearTo)
    End Function

    Public Function GetEmployeeDetails(ByVal szKey As String, ByVal szEmployeeID As String, ByVal lClerkID As Long, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer) As PosLinkLoyaltyWebService.cGetEmployeeDetailsResult
        Return m_objService.GetEmployeeDetails(szKey, szEmployeeID, lClerkID, iDay, iMonth, iYear)
    End Function

#Region "GivexProc"
    Public Function GivexProc(ByVal szCompanyCode As String, ByVal szLocation As String, ByVal iTerminalNo As Integer, ByVal szSendData As String, ByRef bNoReply As Boolean, _
      ByVal szUserID As String, ByVal szPassword As String, ByVal szURL1 As String, ByVal szURL2 As String, ByVal iPort1 As Integer, ByVal iPort2 As Integer, ByVal iTimeOut As Integer) As PosLinkLoyaltyWebService.cGivexProcResult
        ' bNoReply is passed by reference, so any value the proxy call assigns to it reaches the
        ' caller's variable.
        Return m_objService.GivexProc(szCompanyCode, szLocation, iTerminalNo, szSendData, bNoReply, szUserID, szPassword, szURL1, szURL2, iPort1, iPort2, iTimeOut)
    End Function
#End Region

#Region "UseStamp"
    Public Function UseStamp(ByVal szKey As String, ByVal iDay As Integer, ByVal iMonth As Integer, ByVal iYear As Integer, ByVal lDatabaseID As Long, ByVal lStampsUsed As Long) As PosLinkLoyaltyWebService.cUseStampResult
        Return m_objService.UseStamp(szKey, iDay, iMonth, iYear, lDatabaseID, lStampsUsed)
    End Function
#End Region

#Region "PosLinkUpdateCustomerDetails"
    Public Function PosLinkUpdateCustomerDetails(szKey As String, objCustomer As PosLinkLoyaltyWebService.cCustomerSearchRec, eCustomerType As PosLinkLoyaltyWebService.eCustomerSearchType, lClerkID As Long, iBusDay As Integer, iBusMonth As Integer, iBusYear As Integer, bCheckEmailAddress As Boolean, eNumUpdateMode As PosLinkLoyaltyWebService.eUpdateMode) As PosLinkLoyaltyWebService.cAddCustomerResult
        ' The customer record object is handed to the proxy, which serializes it into the request.
        ' The update mode enum travels with it as a separate argument.
        Return m_objService.PosLinkUpdateCustomerDetails(szKey, objCustomer, eCustomerType, lClerkID, iBusDay, iBusMonth, iBusYear, bCheckEmailAddress, eNumUpdateMode)
    End Function
#End Region

#End Region

End Class

End Namespace
