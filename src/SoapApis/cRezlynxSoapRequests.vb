' Wraps a generated SOAP client for the Rezlynx service behind a facade whose calls take and
' return local mirror types instead of the proxy's own types. The nested cRezlynxService subclass
' hooks into the proxy's message pipeline. It tunes each outgoing HTTP request, wraps the request
' writer so the sent XML can be read back, and loads each reply into an XmlDocument, keeping an
' indented copy and removing the s:Header block before the proxy parses the body. Each public call
' converts its inputs to proxy types, either field by field or through a JSON round trip, and then
' calls the service. It copies the exception code and description into a local cResponse, and any
' returned payload into the caller's ByRef argument. Settings take effect on the requests made
' after they are set, and GetRequestXml and GetResponseXml describe only the most recent exchange.
Option Strict Off
Option Explicit On
Imports System.Collections
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization
Imports SoapApis.Rezlynx

Namespace SoapApis
''' <summary>
''' Holds one cRezlynxService from construction until Dispose, and every call goes through it. Calls
''' made at the same time on one instance share the service's captured request and response fields,
''' so each call overwrites what the one before it left.
''' </summary>
Public Class cRezlynxSoapRequests

    ''' <summary>
    ''' Subclass of the generated proxy that overrides the writer, reader and web-request hooks. The
    ''' proxy runs these hooks itself while sending each SOAP message, so the fields below are read
    ''' and written during every call.
    ''' </summary>
    Public Class cRezlynxService
        Inherits Rezlynx.RezLynxWebServiceRouter

        ''' <summary>
        ''' Copied onto HttpWebRequest.KeepAlive for every request. The constructor sets it to True.
        ''' </summary>
        Private m_bKeepAlive As Boolean
        ''' <summary>
        ''' Connection cap pushed to the request's ServicePoint. Zero or a negative value leaves the
        ''' ServicePoint's own limit untouched.
        ''' </summary>
        Private m_iConnectionLimit As Integer = 6
        ''' <summary>
        ''' False unless set, and copied onto each request's SendChunked.
        ''' </summary>
        Private m_bSendChunked As Boolean
        Private m_szAuthHeader As String = String.Empty
        ''' <summary>
        ''' ServicePoint of the most recent HTTP request. It stays Nothing until the first request
        ''' has been built, which is why KillConnections checks it before use.
        ''' </summary>
        Private m_objSerivePoint As System.Net.ServicePoint
        ''' <summary>
        ''' Writer of the most recent request message, replaced on every send. GetRequestXml reads
        ''' its Xml text.
        ''' </summary>
        Private m_objXmlWriter As XmlWriterSpy
        ''' <summary>
        ''' Indented text of the last reply, including its SOAP header. It is set to empty when a
        ''' reply fails to load.
        ''' </summary>
        Private m_sResponse As String = String.Empty
        ''' <summary>
        ''' Raw header strings handed to each new writer. They persist across calls until
        ''' ClearHeaders, so every later request receives them again.
        ''' </summary>
        Private m_arrHeaders As New ArrayList

        ''' <summary>
        ''' Empties the queued list, so later requests carry no extra headers. A message already
        ''' written keeps the headers it was given.
        ''' </summary>
        Public Sub ClearHeaders()
            Call m_arrHeaders.Clear()
        End Sub

        ''' <summary>
        ''' Appends without checking for duplicates, so adding the same string twice passes it to
        ''' the writer twice on every later request.
        ''' </summary>
        Public Sub AddHeader(ByVal szHeader As String)
            Call m_arrHeaders.Add(szHeader)
        End Sub

        ''' <summary>
        ''' Called by the proxy for each outgoing message. It wraps the base writer in a new
        ''' XmlWriterSpy, so only the latest request is kept, and hands it every queued header
        ''' string in the order they were added.
        ''' </summary>
        Protected Overrides Function GetWriterForMessage(ByVal message As System.Web.Services.Protocols.SoapClientMessage, ByVal bufferSize As Integer) As System.Xml.XmlWriter
            m_objXmlWriter = New XmlWriterSpy(MyBase.GetWriterForMessage(message, bufferSize))
            For Each szItem As String In m_arrHeaders
                Call m_objXmlWriter.AddHeader(szItem)
            Next
            Return m_objXmlWriter
        End Function

        ''' <summary>
        ''' Called by the proxy for each reply. The whole reply is read into memory and an indented
        ''' copy is stored for GetResponseXml. The proxy then gets a fresh reader over the same XML
        ''' with its s:Header element removed, so its deserializer never sees the header content.
        ''' </summary>
        Protected Overrides Function GetReaderForMessage(message As SoapClientMessage, bufferSize As Integer) As XmlReader
            Dim objReader As XmlReader = MyBase.GetReaderForMessage(message, bufferSize)
            Dim objXmlDocument As New System.Xml.XmlDocument
            ' If the body cannot be parsed, the captured response is cleared and the parse error is
            ' passed on to the caller.
            Try
                Call objXmlDocument.Load(objReader)
            Catch ex As Exception
                m_sResponse = String.Empty
                Throw
            End Try
            ' The indented copy is taken before the header is removed, so GetResponseXml shows the
            ' reply as it was received.
            Dim sWriter As New System.IO.StringWriter
            Dim xmlTextWriter As New XmlTextWriter(sWriter)
            xmlTextWriter.Formatting = Formatting.Indented
            Call objXmlDocument.WriteTo(xmlTextWriter)
            m_sResponse = sWriter.ToString
            Call sWriter.Close()
            Call sWriter.Dispose()
            Call xmlTextWriter.Close()
            ' The reader handed back is built from InnerXml, not from the indented copy, so the
            ' formatting added to m_sResponse never reaches the proxy.
            Dim sXmlDocument As String = objXmlDocument.InnerXml.ToString

            If sXmlDocument IsNot Nothing Then
                If sXmlDocument.Length > 0 Then
                    ' Matching is on literal text. The opening tag must use the s prefix and carry
                    ' no attributes; otherwise one of the searches returns -1 and the document
                    ' passes through unchanged.
                    Dim sHeader As String = "</s:Header>"
                    Dim iStart As Integer = sXmlDocument.IndexOf("<s:Header>")
                    Dim iEnd As Integer = sXmlDocument.IndexOf(sHeader)
                    ' Example: with <s:Header> at index 40 and </s:Header> at 100, iLength is 60.
                    ' Adding the 11-character closing tag makes it 71, so Remove(40, 71) cuts
                    ' everything from the opening tag through the end of the closing tag.
                    Dim iLength As Integer = iEnd - iStart

                    ' Both tags must be found. IndexOf returns the first occurrence of each, so at
                    ' most one header span is removed.
                    If iStart > -1 AndAlso iEnd > -1 Then
                        iLength = iLength + sHeader.Length

                        sXmlDocument = sXmlDocument.Remove(iStart, iLength)
                    End If
                End If
            End If

            ' The new reader works over a string held in memory, independent of the network stream
            ' that XmlDocument.Load has already consumed.
            Return Xml.XmlReader.Create(New System.IO.StringReader(sXmlDocument))
        End Function

        ''' <summary>
        ''' Indented reply of the most recent call. It is empty before any reply and after a reply
        ''' that failed to load.
        ''' </summary>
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
        ''' Text of the most recent request as captured by the writer. It is empty until the first
        ''' message has been written.
        ''' </summary>
        Public ReadOnly Property GetRequestXml() As String
            Get
                If m_objXmlWriter Is Nothing Then
                    Return String.Empty
                Else
                    ' Only &gt; and &lt; are turned back; &amp;, &quot; and numeric entities stay
                    ' as written.
                    Return m_objXmlWriter.Xml.Replace("&gt;", ">").Replace("&lt;", "<")
                End If
            End Get
        End Property

        ''' <summary>
        ''' Called by the proxy for each request. It applies this instance's keep-alive, chunking,
        ''' Basic credentials and connection cap. A request that is not an HttpWebRequest is
        ''' returned exactly as the base built it.
        ''' </summary>
        Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
            Dim objWebRequest As System.Net.WebRequest = MyBase.GetWebRequest(uri)

            If objWebRequest IsNot Nothing Then
                If TypeOf objWebRequest Is System.Net.HttpWebRequest Then
                    Dim httpWebRequest As System.Net.HttpWebRequest = objWebRequest
                    httpWebRequest.KeepAlive = m_bKeepAlive
                    httpWebRequest.SendChunked = m_bSendChunked

                    ' A Nothing or empty AuthHeader sends no Authorization header. It
                    ' holds only the part after "Basic " (for HTTP Basic, the Base64 of
                    ' user:password); the scheme word is prefixed here on each request.
                    If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                        ' Any exception from Headers.Add is caught here. The request still goes
                        ' out, with no Authorization header.
                        Try
                            httpWebRequest.Headers.Add("Authorization", "Basic " + Me.m_szAuthHeader)
                        Catch ex As Exception

                        End Try

                    End If

                    ' ServicePoint objects are shared by every request to the same scheme, host
                    ' and port in the process. The limit set below therefore also governs other
                    ' clients talking to that endpoint.
                    m_objSerivePoint = httpWebRequest.ServicePoint

                    ' With the default of 6, the first request moves the ServicePoint limit to 6.
                    ' Later requests find it equal and skip the assignment.
                    If Me.ConnectionLimit > 0 AndAlso m_objSerivePoint IsNot Nothing Then
                        If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then
                            m_objSerivePoint.ConnectionLimit = ConnectionLimit
                        End If

                        ' Sleep(0) only yields the rest of the thread's time slice when every
                        ' allowed connection is in use. It does not wait for a connection to
                        ' become free.
                        If m_objSerivePoint.CurrentConnections = ConnectionLimit Then
                            System.Threading.Thread.Sleep(0)
                        End If

                    End If

                End If
            End If

            Return objWebRequest
        End Function

        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
            Return MyBase.GetWebResponse(request)
        End Function

        ''' <summary>
        ''' Shortens MaxIdleTime to 100 milliseconds, so the ServicePoint closes its connections
        ''' once they have sat idle that long. Nothing is closed immediately. It does nothing before
        ''' the first request or when no connection is open.
        ''' </summary>
        Public Sub KillConnections()
            If m_objSerivePoint IsNot Nothing AndAlso m_objSerivePoint.CurrentConnections > 0 Then
                m_objSerivePoint.MaxIdleTime = 100
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>
        ''' Read by GetWebRequest, so a change affects the next request, not one already in flight.
        ''' </summary>
        Public Property KeepAliveService() As Boolean
            Set(ByVal value As Boolean)
                m_bKeepAlive = value
            End Set
            Get
                Return m_bKeepAlive
            End Get
        End Property

        ''' <summary>
        ''' Zero or a negative value turns off the ServicePoint adjustment in GetWebRequest. No
        ''' other range check is made.
        ''' </summary>
        Public Property ConnectionLimit() As Integer
            Set(ByVal value As Integer)
                m_iConnectionLimit = value
            End Set
            Get
                Return m_iConnectionLimit
            End Get
        End Property

        Public Property SendChunked() As Boolean
            Set(ByVal value As Boolean)
                m_bSendChunked = value
            End Set
            Get
                Return m_bSendChunked
            End Get
        End Property

        ''' <summary>
        ''' Holds only the encoded credential. GetWebRequest adds the Basic prefix.
        ''' </summary>
        Public Property AuthHeader() As String
            Set(ByVal value As String)
                m_szAuthHeader = value
            End Set
            Get
                Return Me.m_szAuthHeader
            End Get
        End Property

        ''' <summary>
        ''' KeepAlive starts True and SendChunked starts False. ConnectionLimit starts at 6 from its
        ''' field initializer.
        ''' </summary>
        Public Sub New()
            m_bKeepAlive = True
        End Sub

    End Class

    ''' <summary>
    ''' Outcome of a call, copied from the proxy's own cResponse. The wrapper methods return Nothing
    ''' instead of this object when the proxy returns Nothing.
    ''' </summary>
    Public Class cResponse
        Public ExceptionCode As Integer
        Public ExceptionDescription As String
    End Class

    ''' <summary>
    ''' Handed straight to the proxy's own enum parameter under Option Strict Off, so it converts by
    ''' number. These values must match the proxy's enum number for number.
    ''' </summary>
    Public Enum epmsbkg_RoomFolioInfoReq_RetrievalMethod
        RetrievalMethod_RoomID = 0
        RetrievalMethod_Booking_RoomRef = 1
        RetrievalMethod_TelExtNo = 2
    End Enum

    ''' <summary>
    ''' Enums inside classes copied by CopyClass travel through JSON as their numeric values. Each
    ''' value here must therefore equal its proxy counterpart.
    ''' </summary>
    Public Enum FolioType
        Guest = 0
        PMSLedger = 1
        CIMLedger = 2
    End Enum

    ''' <summary>
    ''' Mirror of a proxy folio line, filled by CopyClass. Members are paired by name, so a field
    ''' here whose name has no match in the proxy type is left at its default without any error.
    ''' </summary>
    Public Class cpmsbkg_RoomFolioItemsAndBalance_Item
        Public iTransID As Integer
        Public strSourceSiteID As String
        Public dtTimestamp As DateTime
        Public dtForDate As DateTime
        Public iForStayResourceBlock As Integer
        Public strSystemArea As String
        Public strOperatorCode As String
        Public strAnalCode As String
        Public strBookRef As String
        Public strProfileRef As String
        Public iRoomPickID As Integer
        Public iFolioID As Integer
        Public iSourceTransID As Long
        Public iFolioSplitID As Integer
        Public strRoomID As String
        Public strCompanyRef As String
        Public strInvoiceID As String
        Public strDescription As String
        Public strPaymentCode As String
        Public iCurrencyConvID As Integer
        Public strTaxRule As String
        Public cNettPerUnit As Decimal
        Public cGrossPerUnit As Decimal
        Public dQuantity As Double
        Public cNettTotal As Decimal
        Public cTaxTotal As Decimal
        Public cGrossTotal As Decimal
        Public strPackageCode As String
        Public iPackageTag As Integer
        Public iParam1 As Integer
        Public strParam2 As String
        Public iEntryType As Integer
        Public iItemType As Integer
        Public iStatus As Integer
    End Class

    Public Enum ParentRefType
        Guest = 0
        Company = 1
        Reservation = 2
    End Enum

    ''' <summary>
    ''' The lower-case member names still pair with the proxy's members, because JSON
    ''' deserialization matches names ignoring case.
    ''' </summary>
    Public Class BillingAddressReference
        Public folioType As FolioType
        Public folioId As Integer
        Public folioSplitId As Integer
        Public billingAddressId As Integer
        Public parentRef As String
        Public parentRefType As ParentRefType
    End Class

    ''' <summary>
    ''' Items and BillingAddressReferences come out as Nothing when the proxy's matching members
    ''' were Nothing.
    ''' </summary>
    Public Class cpmsbkg_RoomFolioItemsAndBalance
        Public Items() As cpmsbkg_RoomFolioItemsAndBalance_Item
        Public Balance As Decimal
        Public BillingAddressReferences() As cRezlynxSoapRequests.BillingAddressReference
    End Class

    ''' <summary>
    ''' Filled by CopyClass in pmsbkg_GetRoomFolioInfoV2. The two nested arrays are copied item by
    ''' item along with it.
    ''' </summary>
    Public Class cpmsbkg_RoomFolioInfoV2Item
        Public InterfaceID As Integer
        Public CurrentRoomID As String
        Public BookRefRoomRef As String
        Public RoomBookRef As String
        Public RoomPickID As Integer
        Public RoomTypeCode As String
        Public PackageCode As String
        Public Arrival As Date
        Public Departure As Date
        Public RoomFolioItems() As cRezlynxSoapRequests.cpmsbkg_RoomFolioInfoV2FolioItem
        Public RoomShiftAllowanceItems() As cRezlynxSoapRequests.cpmsbkg_RoomFolioInfoV2ShiftAllowItem
        Public AlarmCall As Date
        Public MovieAccess As String
    End Class

    Public Class cpmsbkg_RoomFolioInfoV2ShiftAllowItem
        Public Remain As Decimal
        Public Initial As Double
        Public InUse As Integer
        Public Number As Integer
    End Class

    Public Class cpmsbkg_RoomFolioInfoV2FolioItem
        Public surname As String
        Public forename As String
        Public salutation As String
        '0 = Adult, 1 = Child, etc.
        Public typeOfPerson As Integer
        Public postsAllowed As Integer
        Public number As Integer
        Public profileRef As String
    End Class

    Public Enum BookingSearchBookingStatus
        PreArrival = 0
        Resident = 1
        Cancelled = 2
        CheckedOut = 3
        NoShow = 4
    End Enum

    Public Enum BookingSearchBookingType
        Bedroom = 0
        [Function] = 1
        Nra = 2
        Master = 3
    End Enum

    Public Enum BookingSearchShiftAllowances
        All = 0
        CurrentDay = 1
    End Enum

    Public Enum BookingSearchSystemSource
        Unknown = 0
        Rezlynx = 1
        PublicPortal = 2
        AgentPortal = 3
        CorporatePortal = 4
        Roomlynx = 5
        CRS = 6
        BWCRS = 7
        WebService = 8
        CentralInvoicing = 9
        SalesAndCatering = 10
    End Enum

    ''' <summary>
    ''' Converted to the proxy's filter type by CopyClass before a search. Unset Nullable members
    ''' are written to JSON as null rather than as a default value.
    ''' </summary>
    Public Class ReservationBookingSearchFilters
        Public bookRef As String
        Public roomPickID As Nullable(Of Integer)
        Public forename As String
        Public surname As String
        Public forenameOrSurname As String
        Public profileRef As String
        Public loyaltyID As String
        Public bookingStatus() As cRezlynxSoapRequests.BookingSearchBookingStatus
        Public groupAllotmentRef As String
        Public multiRoomReference As String
        Public roomID As String
        Public arrivalDate As Nullable(Of Date)
        Public departureDate As Nullable(Of Date)
        Public creationDate As Nullable(Of Date)
        Public bookingType As Nullable(Of cRezlynxSoapRequests.BookingSearchBookingType)
        Public shiftAllowances As Nullable(Of cRezlynxSoapRequests.BookingSearchShiftAllowances)
        Public limit As Nullable(Of Integer)
        Public cRSRef As String
        Public returnAllGuestsInNameSearches As Nullable(Of Boolean)
        Public lastEditFrom As Nullable(Of Date)
        Public lastEditTo As Nullable(Of Date)
        Public createdFrom As Nullable(Of Date)
        Public createdTo As Nullable(Of Date)
        Public systemSource As Nullable(Of cRezlynxSoapRequests.BookingSearchSystemSource)
        Public distributionChannelID As Nullable(Of Integer)
        Public preCheckIn As Nullable(Of Boolean)
        Public rezlynxCRS As String
        ''' <summary>
        ''' Not Nullable, so it is always part of the copied filters, as False unless set.
        ''' </summary>
        Public includeMasterBookings As Boolean
    End Class

    Public Enum ProfileTypeOfPerson
        Adult = 0
        Child = 1
        Infant = 2
    End Enum

    Public Enum ProfileGenderType
        Male = 0
        Female = 1
    End Enum

    Public Class ReservationBookingSearchProfile
        Public Name As String
        Public Salutation As String
        Public Forename As String
        Public Surname As String
        Public TypeOfPerson As Nullable(Of cRezlynxSoapRequests.ProfileTypeOfPerson)
        Public Gender As Nullable(Of cRezlynxSoapRequests.ProfileGenderType)
        Public ProfileRef As String
        Public LoyaltyID As String
    End Class

    ''' <summary>
    ''' Adds FolioID to the inherited profile fields. The JSON copy fills the inherited members as
    ''' well.
    ''' </summary>
    Public Class ReservationBookingSearchGuestProfile
        Inherits cRezlynxSoapRequests.ReservationBookingSearchProfile
        Public FolioID As Nullable(Of Integer)
    End Class

    Public Class ReservationBookingSearchCompany
        Public Reference As String
        Public Name As String
    End Class

    Public Class ShiftAllowance
        Public ShiftNumber As Integer
        Public ForDate As Date
        Public Initial As Decimal
        Public Remaining As Decimal
    End Class

    Public Enum BookingSearchPostingAllowedMode
        All = 0
        None = 1
        CallsOnly = 2
    End Enum

    ''' <summary>
    ''' Filled for each reservation by the single CopyClass call on the search results. Members
    ''' absent from the proxy's item stay at their defaults.
    ''' </summary>
    Public Class ReservationBookingSearchItem
        Public RoomId As String
        Public BookRef As String
        Public RoomPickId As Nullable(Of Integer)
        Public BookingType As cRezlynxSoapRequests.BookingSearchBookingType
        Public BookingStatus As cRezlynxSoapRequests.BookingSearchBookingStatus
        Public RoomTypeCode As String
        Public PackageCode As String
        Public Arrival As Nullable(Of Date)
        Public Departure As Nullable(Of Date)
        Public Creation As Nullable(Of Date)
        Public GroupAllotmentRef As String
        Public MultiRoomReference As String
        Public Contact As cRezlynxSoapRequests.ReservationBookingSearchProfile
        Public Guests() As cRezlynxSoapRequests.ReservationBookingSearchGuestProfile
        Public Company As cRezlynxSoapRequests.ReservationBookingSearchCompany
        Public Agent As cRezlynxSoapRequests.ReservationBookingSearchCompany
        Public Source As cRezlynxSoapRequests.ReservationBookingSearchCompany
        Public Ledger As cRezlynxSoapRequests.ReservationBookingSearchCompany
        Public PostsAllowed As cRezlynxSoapRequests.BookingSearchPostingAllowedMode
        Public ShiftAllowances() As cRezlynxSoapRequests.ShiftAllowance
        Public AlarmCall As String
        Public movieAccess As String
        Public FunctionBookingDescription As String
        Public BookRefRoomPickID As String
        Public AllowRoomMoves As Boolean
        Public EventName As String
        Public MarketSegment As String
        Public TotalCostNett As Decimal
        Public TotalCostGross As Decimal
        Public LastEdited As Date
        Public GDSRef As String
        Public CRSRef1 As String
        Public CRSRes2 As String
        Public CRSRef2 As String
        Public SystemSource As cRezlynxSoapRequests.BookingSearchSystemSource
        Public DistributionChannelId As Integer
        Public PreCheckIn As Boolean
        Public RezlynxCRS As String
    End Class

    ''' <summary>
    ''' Target of the search-results copy. Reservations is Nothing when the proxy's list was
    ''' Nothing.
    ''' </summary>
    Public Class ReservationBookingSearchResults
        Public Reservations() As cRezlynxSoapRequests.ReservationBookingSearchItem
    End Class

    Public Class cpmscfg_AnalList_AnalItem
        Public AnalCode As String
        Public Description As String
        Public GroupCode As String
        Public TaxRule As String
        Public Usage As cRezlynxSoapRequests.enm_AnalCodeRestrictions
    End Class

    Public Enum enm_AnalCodeRestrictions
        acr_NoRestrictions = 0
        acr_InternalPostingsOnly = 1
        acr_ExternalPostingsOnly = 2
    End Enum

    ''' <summary>
    ''' Filled from the proxy's list in pmscfg_AnalList. Usage relies on enm_AnalCodeRestrictions
    ''' having the same numbers as the proxy's enum.
    ''' </summary>
    Public Class cpmscfg_AnalList
        Public AnalCodes() As cRezlynxSoapRequests.cpmscfg_AnalList_AnalItem
    End Class

    Public Class cpmscfg_PayTypeList_PayTypeItem
        Public PayCode As String
        Public Description As String
        Public LedgerCode As String
        Public CreditCardType As String
    End Class

    ''' <summary>
    ''' Filled from the proxy's list in pmscfg_PayTypeList.
    ''' </summary>
    Public Class cpmscfg_PayTypeList
        Public PayCodes() As cRezlynxSoapRequests.cpmscfg_PayTypeList_PayTypeItem
    End Class


    ''' <summary>
    ''' Header for pmschg_PostToRoom, converted to the proxy type by CopyClass.
    ''' </summary>
    Public Class FinancialTransactionHeader
            Public AnalysisCode As String
            Public Description As String
            Public Quantity As Integer
            Public ExternalInvoiceNo As String
        End Class

        ''' <summary>
        ''' One line for pmschg_PostToRoom. The whole array of these is converted in a single
        ''' CopyClass call.
        ''' </summary>
        Public Class FinancialTransaction
            Public AnalysisCode As String
        Public Description As String
        Public Quantity As Integer
        Public GrossTotal As Decimal
            Public ShiftNo As Integer
        End Class


        ''' <summary>
        ''' Passed by number to the proxy's posting-method parameter in pmschg_RoomFreePosting and
        ''' pmschg_PostToRoom.
        ''' </summary>
        Public Enum epmsbkg_RoomFreePostingMethod
            PostingMethod_RoomID = 0
            PostingMethod_Booking_RoomRef = 1
            PostingMethod_TelExtNo = 2
        End Enum

        ''' <summary>
        ''' Created in the constructor and set to Nothing by Dispose. The property wrappers fall
        ''' back to defaults when it is Nothing, but the service calls use it directly and need it
        ''' present.
        ''' </summary>
        Private m_objService As cRezlynxService = Nothing

        ''' <summary>
        ''' Each wrapper gets its own service object, so settings and captured XML belong to one
        ''' instance.
        ''' </summary>
        Sub New()
        m_objService = New cRezlynxService
    End Sub

    ''' <summary>
    ''' Endpoint address. It reads as empty after Dispose, and setting it then has no effect.
    ''' </summary>
    Public Property Url() As String
        Set(ByVal value As String)
            If m_objService IsNot Nothing Then
                m_objService.Url = value
            End If
        End Set
        Get
            If m_objService IsNot Nothing Then
                Return m_objService.Url
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' Cancels the request the proxy has in progress. Any exception from the proxy is caught and
    ''' dropped.
    ''' </summary>
    Sub Abort()
        If m_objService IsNot Nothing Then
            Try
                Call m_objService.Abort
            Catch ex As Exception

            End Try

        End If
    End Sub

    ''' <summary>
    ''' Forwards to the service. It has an effect only after at least one request has recorded a
    ''' ServicePoint.
    ''' </summary>
    Sub KillConnections()
        If m_objService IsNot Nothing Then
            Call m_objService.KillConnections
        End If
    End Sub

    ''' <summary>
    ''' The setters here and on AuthHeader, Timeout and Proxy catch and drop any exception. The
    ''' SendChunked and KeepAliveService setters do not catch.
    ''' </summary>
    Public Property UserAgent() As String
        Set(ByVal value As String)
            If m_objService IsNot Nothing Then
                Try
                    m_objService.UserAgent = value
                Catch ex As Exception

                End Try

            End If
        End Set
        Get
            If m_objService IsNot Nothing Then
                Return m_objService.UserAgent
            Else
                Return String.Empty
            End If
        End Get
    End Property

    Public Property AuthHeader() As String
        Set(ByVal value As String)
            If m_objService IsNot Nothing Then
                Try
                    m_objService.AuthHeader = value
                Catch ex As Exception

                End Try

            End If
        End Set
        Get
            If m_objService IsNot Nothing Then
                Return m_objService.AuthHeader
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' The proxy's own request timeout in milliseconds. The getter returns 0 after Dispose.
    ''' </summary>
    Public Property Timeout() As Integer
        Set(ByVal value As Integer)
            If m_objService IsNot Nothing Then
                Try
                    m_objService.Timeout = value
                Catch ex As Exception

                End Try

            End If
        End Set
        Get
            If m_objService IsNot Nothing Then
                Return m_objService.Timeout
            Else
                Return 0
            End If
        End Get
    End Property

    Public Property SendChunked() As Boolean
        Set(ByVal value As Boolean)
            If m_objService IsNot Nothing Then
                m_objService.SendChunked = value
            End If
        End Set
        Get
            If m_objService IsNot Nothing Then
                Return m_objService.SendChunked
            Else
                Return False
            End If
        End Get
    End Property

    Public Property KeepAliveService() As Boolean
        Set(ByVal value As Boolean)
            If m_objService IsNot Nothing Then
                m_objService.KeepAliveService = value
            End If
        End Set
        Get
            If m_objService IsNot Nothing Then
                Return m_objService.KeepAliveService
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing after Dispose.
    ''' </summary>
    Public Property Proxy() As System.Net.IWebProxy
        Set(ByVal value As System.Net.IWebProxy)
            If m_objService IsNot Nothing Then
                Try
                    m_objService.Proxy = value
                Catch ex As Exception

                End Try

            End If
        End Set
        Get
            If m_objService IsNot Nothing Then
                Return m_objService.Proxy
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Forwards the service's capture of the last request written.
    ''' </summary>
    Public ReadOnly Property GetRequestXml() As String
        Get
            If m_objService IsNot Nothing Then
                Return Me.m_objService.GetRequestXml
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' Forwards the service's indented copy of the last reply read.
    ''' </summary>
    Public ReadOnly Property GetResponseXml() As String
        Get
            If m_objService IsNot Nothing Then
                Return Me.m_objService.GetResponseXml
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' After this, the facade's properties return defaults, and any service call raises a
    ''' null-reference error because m_objService is Nothing. A second Dispose does nothing.
    ''' </summary>
    Public Sub Dispose()
        If m_objService IsNot Nothing Then
            Call m_objService.Dispose()
            m_objService = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same shape as the other simple calls: the arguments go straight to the proxy, and only the
    ''' code and description are copied back. A Nothing reply from the proxy gives Nothing, not an
    ''' empty response.
    ''' </summary>
    Public Function pmsped_SalesZPostingV2(ByVal SessionID As String, ByVal AnalCode As String, ByVal Amount As Decimal, ByVal Description As String, ByVal UserTag1 As String, ByVal UserTag2 As String) As cResponse
        Dim objResponse As Rezlynx.cResponse = m_objService.pmsped_SalesZPostingV2(SessionID, AnalCode, Amount, Description, UserTag1, UserTag2)
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription
        End If

        Return outResponse
    End Function

    Public Class ZReadPayment
        Public PayTypeCode As String
        Public Amount As Decimal
        Public Description As String
        Public UserTag1 As String
        Public UserTag2 As String
    End Class

    Public Class ZReadPayments
        Public Payments() As cRezlynxSoapRequests.ZReadPayment
    End Class

    Public Class ZReadSales
        Public Sales() As cRezlynxSoapRequests.ZReadSale
    End Class

    Public Class ZReadSale
        Public AnalysisCode As String
        Public Amount As Decimal
        Public Description As String
        Public UserTag1 As String
        Public UserTag2 As String
    End Class

    ''' <summary>
    ''' Converts both lists by hand before the call. A Nothing list reaches the proxy as Nothing. A
    ''' list whose array is Nothing is sent as a new proxy wrapper with no array assigned. A Nothing
    ''' element inside an array raises a null-reference error when its fields are read.
    ''' </summary>
    Public Function pmsped_PostZRead(ByVal SessionID As String, ByVal PaymentsList As cRezlynxSoapRequests.ZReadPayments, ByVal SalesList As cRezlynxSoapRequests.ZReadSales) As cResponse
        Dim objResponse As Rezlynx.cResponse
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing

        Dim objPaymentsList As Rezlynx.ZReadPayments = Nothing
        Dim objSalesList As Rezlynx.ZReadSales = Nothing
        Dim iLength As Integer = 0

        If PaymentsList IsNot Nothing Then
            objPaymentsList = New Rezlynx.ZReadPayments

            If PaymentsList.Payments IsNot Nothing Then
                For Each objPayment As cRezlynxSoapRequests.ZReadPayment In PaymentsList.Payments
                    ' Grows the proxy array by one slot per item. For three payments the upper
                    ' bound goes 0, 1, 2 and iLength ends at 3.
                    ReDim Preserve objPaymentsList.Payments(iLength)

                    objPaymentsList.Payments(iLength) = New Rezlynx.ZReadPayment

                    objPaymentsList.Payments(iLength).PayTypeCode = objPayment.PayTypeCode
                    objPaymentsList.Payments(iLength).Amount = objPayment.Amount
                    objPaymentsList.Payments(iLength).Description = objPayment.Description
                    objPaymentsList.Payments(iLength).UserTag1 = objPayment.UserTag1
                    objPaymentsList.Payments(iLength).UserTag2 = objPayment.UserTag2

                    iLength = iLength + 1
                Next
            End If
        End If

        ' Reset so the sales array is indexed from 0, whatever the payment count was.
        iLength = 0
        If SalesList IsNot Nothing Then
            objSalesList = New Rezlynx.ZReadSales

            If SalesList.Sales IsNot Nothing Then
                For Each objSale As cRezlynxSoapRequests.ZReadSale In SalesList.Sales
                    ReDim Preserve objSalesList.Sales(iLength)

                    objSalesList.Sales(iLength) = New Rezlynx.ZReadSale

                    objSalesList.Sales(iLength).AnalysisCode = objSale.AnalysisCode
                    objSalesList.Sales(iLength).Amount = objSale.Amount
                    objSalesList.Sales(iLength).Description = objSale.Description
                    objSalesList.Sales(iLength).UserTag1 = objSale.UserTag1
                    objSalesList.Sales(iLength).UserTag2 = objSale.UserTag2

                    iLength = iLength + 1
                Next
            End If
        End If

        objResponse = m_objService.pmsped_PostZRead(SessionID, objPaymentsList, objSalesList)

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription
        End If

        Return outResponse
    End Function

    Public Function pmsped_PaymentZPostingV2(ByVal SessionID As String, ByVal PayTypeCode As String, ByVal Amount As Decimal, ByVal Description As String, ByVal UserTag1 As String, ByVal UserTag2 As String) As cResponse
        Dim objResponse As Rezlynx.cResponse = m_objService.pmsped_PaymentZPostingV2(SessionID, PayTypeCode, Amount, Description, UserTag1, UserTag2)
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription
        End If

        Return outResponse
    End Function

    ''' <summary>
    ''' Copies between the local mirror types and the proxy types by serializing to JSON and
    ''' deserializing as T. Members pair by name, ignoring case, and unmatched ones are dropped or
    ''' left at their defaults. Enums go across as numbers, and Nothing in gives Nothing out.
    ''' Returning Object relies on Option Strict Off for the assignments at the call sites.
    ''' </summary>
    Private Function CopyClass(Of T)(inClassValue As Object) As Object
        Dim szJson As String = Newtonsoft.Json.JsonConvert.SerializeObject(inClassValue)
        Dim newValue As Object = Newtonsoft.Json.JsonConvert.DeserializeObject(Of T)(szJson)

        Return newValue
    End Function

    ''' <summary>
    ''' The proxy fills its own result through a ByRef local, which is then copied into the caller's
    ''' argument. When the reply or the result is Nothing, the caller's RoomFolioItemsAndBalance is
    ''' left as it was passed in.
    ''' </summary>
    Public Function pmsbkg_RoomFolioItemsAndBalance(ByVal SessionID As String, ByVal RoomID As String, ByVal FolioID As Integer, ByVal ItemFormat As Integer, ByRef RoomFolioItemsAndBalance As cRezlynxSoapRequests.cpmsbkg_RoomFolioItemsAndBalance, ByVal BookRefRoomPick As String) As cResponse
        Dim objResponse As Rezlynx.cResponse
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing
        Dim RoomFolioItemsAndBalance2 As Rezlynx.cpmsbkg_RoomFolioItemsAndBalance = Nothing

        objResponse = m_objService.pmsbkg_RoomFolioItemsAndBalance(SessionID, RoomID, FolioID, ItemFormat, RoomFolioItemsAndBalance2, BookRefRoomPick)

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription

            If RoomFolioItemsAndBalance2 IsNot Nothing Then
                RoomFolioItemsAndBalance = CopyClass(Of cRezlynxSoapRequests.cpmsbkg_RoomFolioItemsAndBalance)(RoomFolioItemsAndBalance2)
            End If
        End If

        Return outResponse
    End Function

    ''' <summary>
    ''' RetrievalMethod is handed to the proxy as its own enum by numeric value. Otherwise this
    ''' follows the same fill-then-copy pattern, so RoomFolioInfoItem is replaced only when both the
    ''' reply and the item are present.
    ''' </summary>
    Public Function pmsbkg_GetRoomFolioInfoV2(ByVal SessionID As String, ByVal RetrievalMethod As cRezlynxSoapRequests.epmsbkg_RoomFolioInfoReq_RetrievalMethod, ByVal RetrievalParameter As String, ByRef RoomFolioInfoItem As cRezlynxSoapRequests.cpmsbkg_RoomFolioInfoV2Item) As cResponse
        Dim objResponse As Rezlynx.cResponse
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing
        Dim RoomFolioInfoItem2 As Rezlynx.cpmsbkg_RoomFolioInfoV2Item = Nothing

        objResponse = m_objService.pmsbkg_GetRoomFolioInfoV2(SessionID, RetrievalMethod, RetrievalParameter, RoomFolioInfoItem2)

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription

            If RoomFolioInfoItem2 IsNot Nothing Then
                RoomFolioInfoItem = CopyClass(Of cRezlynxSoapRequests.cpmsbkg_RoomFolioInfoV2Item)(RoomFolioInfoItem2)
            End If
        End If

        Return outResponse
    End Function


    ''' <summary>
    ''' The filters are copied to the proxy type before the call, so a Nothing Filters reaches the
    ''' proxy as Nothing. SearchResults is replaced only when the proxy returns both a reply and
    ''' results.
    ''' </summary>
    Public Function pmsbkg_BookingSearch(ByVal SessionID As String, ByVal Filters As cRezlynxSoapRequests.ReservationBookingSearchFilters, ByRef SearchResults As cRezlynxSoapRequests.ReservationBookingSearchResults) As cResponse
        Dim objResponse As Rezlynx.cResponse
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing
        Dim Filters2 As Rezlynx.ReservationBookingSearchFilters = CopyClass(Of Rezlynx.ReservationBookingSearchFilters)(Filters)
        Dim SearchResults2 As Rezlynx.ReservationBookingSearchResults = Nothing

        objResponse = m_objService.pmsbkg_BookingSearch(SessionID, Filters2, SearchResults2)

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription

            If SearchResults2 IsNot Nothing Then
                SearchResults = CopyClass(Of cRezlynxSoapRequests.ReservationBookingSearchResults)(SearchResults2)
            End If
        End If

        Return outResponse
    End Function

    ''' <summary>
    ''' All arguments reach the proxy unchanged, with no local checks on BookRef, FolioID or
    ''' BillSplitID.
    ''' </summary>
    Public Function pmschg_PostPaymentToRoom(ByVal SessionID As String, ByVal BookRef As String, ByVal PaymentCode As String, ByVal Value As Decimal, ByVal Description As String, ByVal FolioID As Integer, ByVal BillSplitID As Integer) As cResponse
        Dim objResponse As Rezlynx.cResponse = m_objService.pmschg_PostPaymentToRoom(SessionID, BookRef, PaymentCode, Value, Description, FolioID, BillSplitID)
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription
        End If

        Return outResponse
    End Function

    ''' <summary>
    ''' Fetches the analysis code list. AnalysisCodeList keeps its incoming value when either the
    ''' reply or the list comes back as Nothing.
    ''' </summary>
    Public Function pmscfg_AnalList(ByVal SessionID As String, ByRef AnalysisCodeList As cRezlynxSoapRequests.cpmscfg_AnalList) As cResponse
        Dim objResponse As Rezlynx.cResponse
        Dim outResponse As cResponse = Nothing
        Dim AnalysisCodeList2 As Rezlynx.cpmscfg_AnalList = Nothing

        objResponse = m_objService.pmscfg_AnalList(SessionID, AnalysisCodeList2)

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription

            If AnalysisCodeList2 IsNot Nothing Then
                AnalysisCodeList = CopyClass(Of cRezlynxSoapRequests.cpmscfg_AnalList)(AnalysisCodeList2)
            End If
        End If

        Return outResponse
    End Function

    ''' <summary>
    ''' Fetches the payment type list. PayTypeList keeps its incoming value when either the reply or
    ''' the list comes back as Nothing.
    ''' </summary>
    Public Function pmscfg_PayTypeList(ByVal SessionID As String, ByRef PayTypeList As cRezlynxSoapRequests.cpmscfg_PayTypeList) As cResponse
        Dim objResponse As Rezlynx.cResponse
        Dim outResponse As cResponse = Nothing
        Dim PayTypeList2 As Rezlynx.cpmscfg_PayTypeList = Nothing

        objResponse = m_objService.pmscfg_PayTypeList(SessionID, PayTypeList2)

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription

            If PayTypeList2 IsNot Nothing Then
                PayTypeList = CopyClass(Of cRezlynxSoapRequests.cpmscfg_PayTypeList)(PayTypeList2)
            End If
        End If

        Return outResponse
    End Function

    ''' <summary>
    ''' SessionID is passed to the proxy's LogIn exactly as received. The caller's variable changes
    ''' only through whatever the proxy writes to that same reference.
    ''' </summary>
    Public Function LogIn(ByVal SiteID As String, ByVal InterfaceID As Integer, ByVal OperatorCode As String, ByVal Password As String, ByRef SessionID As String) As cResponse
        Dim objResponse As Rezlynx.cResponse = m_objService.LogIn(SiteID, InterfaceID, OperatorCode, Password, SessionID)
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription
        End If

        Return outResponse
    End Function

    ''' <summary>
    ''' Only the outcome is returned. Nothing here clears or tracks the session value.
    ''' </summary>
    Public Function LogOut(ByVal SessionID As String) As cResponse
        Dim objResponse As Rezlynx.cResponse = m_objService.LogOut(SessionID)
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription
        End If

        Return outResponse
    End Function

    ''' <summary>
    ''' PostingMethod goes across by number. The remaining arguments are passed unchanged in the
    ''' proxy's parameter order.
    ''' </summary>
    Public Function pmschg_RoomFreePosting(ByVal SessionID As String, ByVal PostingMethod As cRezlynxSoapRequests.epmsbkg_RoomFreePostingMethod, ByVal PostingParameter As String, ByVal FolioID As Integer, ByVal AnalCode As String, ByVal Description As String, ByVal Quantity As Integer, ByVal GrossTotal As Decimal, ByVal ShiftNo As Integer) As cResponse
        Dim objResponse As Rezlynx.cResponse = m_objService.pmschg_RoomFreePosting(SessionID, PostingMethod, PostingParameter, FolioID, AnalCode, Description, Quantity, GrossTotal, ShiftNo)
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing

        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription
        End If

        Return outResponse
    End Function

    ''' <summary>
    ''' The header and the whole Transactions array are converted with CopyClass. A Nothing header
    ''' or array reaches the proxy as Nothing, and a Nothing element stays Nothing in the copied
    ''' array.
    ''' </summary>
    Public Function pmschg_PostToRoom(ByVal SessionID As String, ByVal PostingMethod As cRezlynxSoapRequests.epmsbkg_RoomFreePostingMethod, ByVal PostingParameter As String, ByVal FolioID As Integer, ByVal Header As cRezlynxSoapRequests.FinancialTransactionHeader, ByVal Transactions() As cRezlynxSoapRequests.FinancialTransaction) As cResponse
        Dim objResponse As Rezlynx.cResponse
        Dim outResponse As cRezlynxSoapRequests.cResponse = Nothing
        Dim Header2 As Rezlynx.FinancialTransactionHeader = Nothing
        Dim Transactions2() As Rezlynx.FinancialTransaction = Nothing

        Header2 = CopyClass(Of Rezlynx.FinancialTransactionHeader)(Header)
        Transactions2 = CopyClass(Of Rezlynx.FinancialTransaction())(Transactions)

        objResponse = m_objService.pmschg_PostToRoom(SessionID, PostingMethod, PostingParameter, FolioID, Header2, Transactions2)
        If objResponse IsNot Nothing Then
            outResponse = New cRezlynxSoapRequests.cResponse

            outResponse.ExceptionCode = objResponse.ExceptionCode
            outResponse.ExceptionDescription = objResponse.ExceptionDescription
        End If

        Return outResponse
    End Function

End Class
End Namespace
