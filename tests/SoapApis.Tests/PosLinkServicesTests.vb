Imports SoapApis.SoapApis
Imports CL = SoapApis.PosLinkCashLessService
Imports CN = SoapApis.PosLinkConnectService
Imports LD = SoapApis.PosLinkLedgerDepositWebService
Imports PL = SoapApis.PosLinkPlayLinkWebService
Imports RM = SoapApis.PosLinkRoomWebService
Imports TR = SoapApis.PosLinkTableResWebService

' The PosLink services through their wrappers, against the stand-in.
Public Class PosLinkServicesTests

    ''' <summary>
    ''' Each test builds its own wrapper and points it at a path on the local host from StandIn.Url;
    ''' the capture checks after each call read only that call's XML.
    ''' </summary>
    <Fact>
    Public Sub CashlessFunds()
        Dim w As New cPosLinkCashLessSoapRequests
        w.Url = StandIn.Url("PosLinkCashLessService.asmx")
        ' The seventeen positional arguments follow the operation's parameter order, and the
        ' checks that follow find "G-1" and 12.5 under szTransGUID and dValue, so a shifted
        ' argument shows up as a failed Contains.
        Dim r As CL.cCreditDebitFundResult = w.CreditDebitFund("TOK", "G-1", 1, 2, 15, 12, 2026, 10, 30, 77, 0, CL.enumTransType.None, CL.enumTransSource.None, 0, 12.5, 4, "")
        Assert.False(r.m_bError)
        Assert.Contains("<szTransGUID>G-1</szTransGUID>", w.GetRequestXml)
        Assert.Contains("<dValue>12.5</dValue>", w.GetRequestXml)
        Dim arrFunds() As CL.cUseFundRec = {New CL.cUseFundRec With {.m_iFundNo = 1, .m_dUseValue = 2.5D}, New CL.cUseFundRec With {.m_iFundNo = 2, .m_dUseValue = 7.25D}}
        Assert.False(w.CreditDebitMultiFund("TOK", "G-2", 1, arrFunds, 15, 12, 2026, 10, 31, 77, 0, CL.enumTransType.None, CL.enumTransSource.None, 0, 9.75, "G-1").m_bError)
        Assert.Contains(">7.25</m_dUseValue>", w.GetRequestXml)
        Assert.Contains("CreditDebitMultiFundResponse", w.GetResponseXml)
        ' The value -3 is sent without complaint, and the element is named szCardno with a
        ' lowercase n; Contains is case-sensitive, so the check depends on that exact spelling.
        Assert.NotNull(w.CreditDebitFundByCard("TOK", "G-3", 1, 2, 15, 12, 2026, 10, 32, "6001", CL.enumTransType.None, CL.enumTransSource.None, 0, -3, 4, ""))
        Assert.Contains("<szCardno>6001</szCardno>", w.GetRequestXml)
        ' ServiceTest returns a result whose m_eCompanyError must read back as the NoError member.
        Assert.Equal(CL.eNumErrorStatus.NoError, w.ServiceTest("TOK", "u", "p").m_eCompanyError)
    End Sub

    ''' <summary>
    ''' Init, Status2, LongPollRequest and LongPollResponse run in turn on one wrapper, each
    ''' followed by checks on its own captured request.
    ''' </summary>
    <Fact>
    Public Sub ConnectInitStatusLongPoll()
        Dim w As New cPosLinkConnectSoapRequests
        w.Url = StandIn.Url("PosLinkService.asmx")
        Assert.False(w.Init("C1", "", "L1", 3).m_bError)
        Assert.Contains("<szLocation>L1</szLocation><iTerminalNo>3</iTerminalNo>", w.GetRequestXml)
        Assert.False(w.Status2("C1", "S-1", "L1", 3, 2).m_bConnected)
        Assert.Contains("<szSessionKey>S-1</szSessionKey>", w.GetRequestXml)
        Assert.NotNull(w.LongPollRequest("C1", "L1", 3, 2, 30, "u", "p"))
        Assert.Contains("<iTimeOutSeconds>30</iTimeOutSeconds>", w.GetRequestXml)
        ' m_szData carries JSON text as a plain string field; only the request ID is checked in
        ' the request.
        Dim objPoll As New CN.cPollInfo With {.m_iJobCode = 4, .m_szRequestID = "R-9", .m_szData = "{""a"":1}"}
        Assert.NotNull(w.LongPollResponse(objPoll))
        Assert.Contains(">R-9</m_szRequestID>", w.GetRequestXml)
        ' The operation is itself named LongPollResponse, so its reply element ends in
        ' "ResponseResponse".
        Assert.Contains("LongPollResponseResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub LedgerDeposits()
        Dim w As New cPosLinkLedgerSoapRequests
        w.Url = StandIn.Url("PosLinkLedgerDepositService.asmx")
        Dim objRec As New LD.cLedgerDepositListRec With {.m_lCustomerNo = 77, .m_lRef = 501, .m_szDescription = "Wedding deposit"}
        Dim r As LD.cLedgerDepositResult = w.AddNewLedgerDeposit("K1", 15, 12, 2026, 10, 31, 9, "Ann", 250.0, objRec, LD.eLedgerDepositTakeUseType.None, 2, True, False, "GBP")
        Assert.Equal(LD.eNumErrorStatus.NoError, r.m_eErrorCode)
        Assert.Contains("<objRec><m_lCustomerNo>77</m_lCustomerNo><m_lRef>501</m_lRef><m_szDescription>Wedding deposit</m_szDescription>", w.GetRequestXml)
        ' 250.0 goes out as "250", without a decimal part.
        Assert.Contains("<dValue>250</dValue>", w.GetRequestXml)
        ' Every enum argument is its None member; the check only confirms the customer number
        ' reached lCustomerNo.
        Assert.NotNull(w.GetLedgerDepositListByCustomer("K1", 15, 12, 2026, 10, 30, 77, LD.enumLedgerDepositListMode.None, LD.eNumEnabledOnPosSelection.None, LD.eNumShowCompleteSelection.None))
        Assert.Contains("<lCustomerNo>77</lCustomerNo>", w.GetRequestXml)
        Assert.NotNull(w.RemoveLedgerDeposit("K1", 501, 15, 12, 2026, 11, 0, "GBP"))
        Assert.Contains("<lDetID>501</lDetID>", w.GetRequestXml)
        Assert.Contains("RemoveLedgerDepositResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub PlayBookingsCheckIn()
        Dim w As New cPosLinkPlayLinkSoapRequests
        w.Url = StandIn.Url("PosLinkPlayLinkService.asmx")
        Assert.Equal(PL.eNumErrorStatus.NoError, w.GetPlayLinkBookings("K1", 2, 15, 12, 2026, PL.eBookingStatus.None).m_eErrorCode)
        Assert.Contains("<iBookingArea>2</iBookingArea>", w.GetRequestXml)
        Assert.False(w.GetPlayLinkBooking("K1", 4101).m_bBookingFound)
        Assert.Contains("<lBookingRef>4101</lBookingRef>", w.GetRequestXml)
        ' "4101;IN;10:05" is 13 ASCII characters, so UTF-8 gives 13 bytes; the buffer goes out
        ' Base64-encoded in arrBuff and its length as lDataLength 13.
        Dim arrBuff() As Byte = System.Text.Encoding.UTF8.GetBytes("4101;IN;10:05")
        Assert.NotNull(w.HandlePlayLinkCheckInCheckOut("K1", "checkin.txt", arrBuff, arrBuff.Length, PL.eBookingStatus.None))
        Assert.Contains("<arrBuff>" & Convert.ToBase64String(arrBuff) & "</arrBuff><lDataLength>13</lDataLength>", w.GetRequestXml)
        Assert.Contains("HandlePlayLinkCheckInCheckOutResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub RoomChargesSettlement()
        Dim w As New cPosLinkRoomSoapRequests
        w.Url = StandIn.Url("PosLinkRoomService.asmx")
        ' The result's m_eErrorCode is compared with the None member of eNumRoomChargeStatus.
        Assert.Equal(RM.eNumRoomChargeStatus.None, w.AddRoomCharge("K1", 1, 204, 9001, 1, 55, 2, "Dinner", 42.5D, 7, 15, 12, 2026, 20, 15, 0, 1).m_eErrorCode)
        Assert.Contains("<lRoomNo>204</lRoomNo><lBookingRef>9001</lBookingRef>", w.GetRequestXml)
        Dim arrItems() As RM.cRoomChargeItem = {New RM.cRoomChargeItem With {.m_lOffset = 55, .m_dTotalVal = 42.5D}, New RM.cRoomChargeItem With {.m_lOffset = 56, .m_dTotalVal = 19.99D}}
        ' Both items are sent, each as its own element, while m_dTotalPosted in the reply reads
        ' 0D.
        Assert.Equal(0D, w.AddRoomChargeBulk("K1", 1, 204, 9001, 15, 12, 2026, 7, arrItems).m_dTotalPosted)
        Assert.Contains(">19.99</m_dTotalVal>", w.GetRequestXml)
        ' 62.49 is 42.5 plus 19.99, the two bulk item totals; the test only checks that it is sent
        ' unchanged as dTotalVal.
        Assert.NotNull(w.AddRoomSettleMent("K1", 1, 204, 9001, 62.49D, 7, 16, 12, 2026, 9, 0, 3, "Visa"))
        Assert.Contains("<dTotalVal>62.49</dTotalVal>", w.GetRequestXml)
        Assert.Contains("<szMediaDesc>Visa</szMediaDesc>", w.GetRequestXml)
        Assert.Contains("AddRoomSettleMentResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub TableReservations()
        Dim w As New cPosLinkTableResSoapRequests
        w.Url = StandIn.Url("PosLinkTableResService.asmx")
        Assert.Equal(0, w.GetLiveResBookings("K1", 15, 12, 2026).m_iBookings)
        Assert.Contains("<iBusDay>15</iBusDay><iBusMonth>12</iBusMonth><iBusYear>2026</iBusYear>", w.GetRequestXml)
        Assert.False(w.GetBookingInfo("K1", "BK-1").m_bCustomerFound)
        Assert.Contains("<szBookingRef>BK-1</szBookingRef>", w.GetRequestXml)
        Assert.False(w.SetCheckInStatus("K1", "BK-1", 12, 15, 12, 2026, 19, 30, TR.eCheckInStatus.None, 0).m_bError)
        Assert.Contains("<lTableNo>12</lTableNo>", w.GetRequestXml)
        Assert.NotNull(w.GetCashedOffTables("K1", 15, 12, 2026, TR.eNumCashedOffTablesType.None))
        ' The enum argument is serialized by member name, so None appears as the text of eType.
        Assert.Contains("<eType>None</eType>", w.GetRequestXml)
        Assert.Contains("GetCashedOffTablesResponse", w.GetResponseXml)
    End Sub

End Class
