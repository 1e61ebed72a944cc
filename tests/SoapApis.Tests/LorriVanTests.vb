Imports SoapApis.SoapApis
Imports SoapApis.LorriVanWebService

' HTNG charge posting, reservations, ping and config info (cLorriVanSoapRequests over HTNG_Interface).
Public Class LorriVanTests

    <Fact>
    Public Sub PostChargeReservationsPingConfig()
        Dim w As New cLorriVanSoapRequests
        w.Url = StandIn.Url("htng/HTNG_Interface.svc")

        ' An empty request object serializes as an empty element in the OTA namespace.
        Assert.IsType(Of HTNG_ChargePostingRS)(w.PostCharge(New HTNG_ChargePostingRQ))
        Assert.Contains("<soap:Body><HTNG_ChargePostingRQ xmlns=""http://www.opentravel.org/OTA/2003/05"" /></soap:Body>", w.GetRequestXml)
        Assert.Contains("<HTNG_ChargePostingRS xmlns=""http://www.opentravel.org/OTA/2003/05"" />", w.GetResponseXml)

        Dim objHotel As New OTA_ReadRQReadRequestsHotelReadRequest With {.HotelCode = "H1", .UserID = New OTA_ReadRQReadRequestsHotelReadRequestUserID With {.PinNumber = "1234"}}
        Dim objQueue As New OTA_ReadRQReadRequestsAirReadRequestQueueInfoQueue With {.QueueNumber = "0012"}
        Dim objAir As New OTA_ReadRQReadRequestsAirReadRequest With {.QueueInfo = New OTA_ReadRQReadRequestsAirReadRequestQueueInfo With {.Queue = {objQueue}}}
        Dim objReadRQ As New OTA_ReadRQ With {.ReadRequests = New OTA_ReadRQReadRequests With {.AirReadRequest = {objAir}, .HotelReadRequest = {objHotel}}}
        Assert.IsType(Of OTA_ResRetrieveRS)(w.RetrieveReservations(objReadRQ))
        ' QueueNumber is a string, so "0012" keeps its leading zeros on the wire.
        Assert.Contains("<ReadRequests><AirReadRequest><QueueInfo><Queue QueueNumber=""0012"" /></QueueInfo></AirReadRequest><HotelReadRequest HotelCode=""H1""><UserID PinNumber=""1234"" /></HotelReadRequest></ReadRequests>", w.GetRequestXml)
        Assert.Contains("<OTA_ResRetrieveRS xmlns=""http://www.opentravel.org/OTA/2003/05"" />", w.GetResponseXml)

        Assert.IsType(Of OTA_PingRS)(w.CheckReadiness(New OTA_PingRQ))
        Assert.Contains("<OTA_PingRS xmlns=""http://www.opentravel.org/OTA/2003/05"" />", w.GetResponseXml)

        ' GetConfigInfo uses the HTNG food-and-beverage types namespace, not the OTA one used
        ' above.
        Assert.IsType(Of GetConfigInfoResponse)(w.GetConfigInfo(New GetConfigInfoRequest))
        Assert.Contains("<GetConfigInfoResponse xmlns=""http://htng.org/PWS/2008B/FoodBevOrdering/Types"" />", w.GetResponseXml)

        ' ReturnFacsimile is serialized as an attribute, while LocationRef and TransactionGUID are
        ' serialized as child elements.
        Dim objRequest As New GetTransactionRequest With {.LocationRef = "L1", .TransactionGUID = "T1", .ReturnFacsimile = True}
        Assert.IsType(Of GetTransactionResponse)(w.GetTransaction(objRequest))
        Assert.Contains("<GetTransactionRequest ReturnFacsimile=""true"" xmlns=""http://htng.org/PWS/2008B/FoodBevOrdering/Types""><LocationRef>L1</LocationRef><TransactionGUID>T1</TransactionGUID></GetTransactionRequest>", w.GetRequestXml)
    End Sub

End Class
