Imports SoapApis.SoapApis
Imports Cyl = SoapApis.CylanixWebService2
Imports Wel = SoapApis.WellanexWebServices

' Loyalty hosts and room posting.
Public Class LoyaltyHostsTests

    Private Shared Function Terminal() As Cyl.SignedTerminalIdentity
        Return New Cyl.SignedTerminalIdentity With {.Signature = "SIG", .TerminalIdentity = New Cyl.TerminalIdentity With {.TID = "T1", .MID = "M1"}}
    End Function

    <Fact>
    Public Sub CylanixRewardsPointsEMoneyBalance()
        Dim w As New cCylanixSoapRequests
        w.Url = StandIn.Url("CylanixHostAPI.svc")
        Dim objIdentity As New Cyl.Identity
        ' objResponse is an output argument reused across every call below. It starts as Nothing.
        Dim objResponse As Cyl.CylanixHostResponse = Nothing
        Assert.NotNull(w.EarnReward(Terminal(), objIdentity, New Cyl.Basket, objResponse))
        Assert.Contains("<EarnRewardResult>", w.GetResponseXml)
        ' RedeemPoints carries both an EMoney value of 250 and a Points value of 10.
        Assert.NotNull(w.RedeemPoints(Terminal(), objIdentity, New Cyl.EMoney With {.Value = 250}, New Cyl.Points With {.Value = 10}, objResponse))
        ' EMoneyDeposit answers the deposit it was sent.
        Dim objMoney As Cyl.EMoney = w.EMoneyDeposit(Terminal(), objIdentity, New Cyl.EMoney With {.Value = 500, .MinorUnit = 2}, objResponse)
        ' Both Value and MinorUnit come back as sent: 500 with two minor units.
        Assert.Equal(500, objMoney.Value)
        Assert.Equal(2, objMoney.MinorUnit)
        Assert.NotNull(w.Balance(Terminal(), objIdentity, objResponse))
        ' GetRequestXml now holds only the Balance request, so this checks that Balance also sent
        ' the terminal identity.
        Assert.Contains("<TID>T1</TID>", w.GetRequestXml)
    End Sub

    <Fact>
    Public Sub LiveStorePushEvents()
        Dim w As New cLiveStoreSoapRequests
        w.Url = StandIn.Url("Service2.asmx")
        ' The event XML is passed as a string and returned unchanged, quotes and self-closing tag
        ' included.
        Assert.Equal("<events><e id=""1""/></events>", w.PushEvents("<events><e id=""1""/></events>"))
    End Sub

    <Fact>
    Public Sub TelvolioRoomInfoPostSettlement()
        Dim w As New cTelvoLioSoapRequests
        w.Url = StandIn.Url("pms_ws.asmx")
        ' GetRoomInfo reports failure through errorCode on the returned RoomInfo, and NoError is
        ' expected here.
        Dim objInfo As cTelvoLioSoapRequests.RoomInfo = w.GetRoomInfo(101, 1)
        Assert.Equal(cTelvoLioSoapRequests.ErrorCode.NoError, objInfo.errorCode)
        ' The Decimal 12.5D is serialized as "12.5", with no trailing zeros.
        Assert.NotNull(w.PostToRoom(101, 1, "Bar", 12.5D))
        Assert.Contains("<value>12.5</value>", w.GetRequestXml)
        Assert.NotNull(w.RoomSettlement(101, 1, 12.5D, 7))
        Assert.NotNull(w.GetRoomAccounts(101, 1))
    End Sub

    <Fact>
    Public Sub FennezaRedeemVoucher()
        Dim w As New cFENNEZAVouchersSoapRequests
        w.Url = StandIn.Url("soap")
        Dim objResult = w.RedeemVoucher("KEY", "VCODE-1", 1)
        Assert.NotNull(objResult)
        Assert.Contains("VCODE-1", w.GetRequestXml)
        Assert.Contains("RedeemVoucherResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub KxRoomChargeAndOccupant()
        Dim w As New cKXEposSoapRequests
        w.Url = StandIn.Url("KxEPOS.asmx")
        ' The room number is passed as the string "101", unlike the numeric room arguments of the
        ' other hosts.
        Assert.NotNull(w.CheckRoomOccupant("101", 1, 2))
        ' The Double 20.5 is serialized as "20.5" in the chargeamount element.
        Assert.NotNull(w.AddRoomCharge(7, 8, "C1", "Dinner", 20.5, New Date(2026, 12, 15)))
        Assert.Contains("<chargeamount>20.5</chargeamount>", w.GetRequestXml)
    End Sub

    <Fact>
    Public Sub SydeDexMemberSaleReward()
        Dim w As New cSydeDexSoapRequests
        w.Url = StandIn.Url("StandardLoyaltyWS.asmx")
        ' Every argument, the timestamp included, is a string, so no date conversion happens on
        ' the way out.
        Assert.NotNull(w.GetMemberV1("TOK", "TR1", "S1", "CARD1", "1", "2", "2026-12-15T10:00:00"))
        Assert.Contains("<cardNumber>CARD1</cardNumber>", w.GetRequestXml)
        ' The return value of ProcessSaleV1 is not checked. Only the response element name in the
        ' XML shows the call completed.
        w.ProcessSaleV1("TOK", "TR2", "S1", "N", "N", "CARD1", "1", "2", "3", "2026-12-15T10:00:00", "99", "10.00", "0", "10.00", "S", "CASH", "0", "", "0", "", "", "", "")
        Assert.Contains("ProcessSaleV1Response", w.GetResponseXml)
        w.RedeemRewardV1("TOK", "TR3", "S1", "1", "2", "99", "2026-12-15T10:00:00", "3", "CARD1", "V1")
        Assert.Contains("<voucherNumber>V1</voucherNumber>", w.GetRequestXml)
    End Sub

    <Fact>
    Public Sub WellanexAuthenticateVerifyCharge()
        Dim w As New cWellanexSoapRequests
        w.Url = StandIn.Url("EPOSService.svc")
        Assert.NotNull(w.Authenticate(New Wel.AuthenticateRequest))
        Dim objAuth As New Wel.Authentication
        ' The same Authentication object is passed to both VerifyRoom and ChargeRoom.
        Assert.NotNull(w.VerifyRoom(objAuth, New Wel.VerifyRoomRequest))
        Assert.NotNull(w.ChargeRoom(objAuth, New Wel.ChargeRoomRequest))
        Assert.Contains("ChargeRoomResponse", w.GetResponseXml)
    End Sub

End Class
