Imports SoapApis.SoapApis
Imports SoapApis.PosLinkLoyaltyWebService

' Loyalty cards, stamps, points, cash top-ups and employee search (cPosLinkLoyaltySoapRequests).
Public Class PosLinkLoyaltyTests

    ''' <summary>
    ''' One wrapper makes every call in turn, so each GetRequestXml and GetResponseXml check reads
    ''' the XML captured for the call just before it, and moving a check past a later call makes it
    ''' read the wrong exchange.
    ''' </summary>
    <Fact>
    Public Sub CardsStampsPointsCashEmployees()
        Dim w As New cPosLinkLoyaltySoapRequests
        w.Url = StandIn.Url("LoyaltyWebService/PosLinkLoyaltyService.asmx")

        Assert.IsType(Of cCardRec)(w.PosLinkGetCardDetails("K1", "6001", 15, 12, 2026, True, 7))
        Assert.Contains("<sCardNo>6001</sCardNo><iBusDay>15</iBusDay><iBusMonth>12</iBusMonth><iBusYear>2026</iBusYear><bAllowAddCardIfNotFound>true</bAllowAddCardIfNotFound><lClerkID>7</lClerkID>", w.GetRequestXml)
        Assert.Contains("PosLinkGetCardDetailsResponse", w.GetResponseXml)

        Assert.IsType(Of cAddStampsResult)(w.AddStamps("K1", "COFFEE", 15, 12, 2026, "6001", 42, 1, 3, 900))
        Assert.Contains("<lStampOffset>1</lStampOffset><lStampCount>3</lStampCount><lTransNo>900</lTransNo>", w.GetRequestXml)

        Assert.IsType(Of cRedeemStruct)(w.PosLinkUsePointsReward("K1", "6001", 42, 250, 5, 15, 12, 2026, False, False, 0))
        Assert.Contains("<lPointsUse>250</lPointsUse><lRewardNo>5</lRewardNo>", w.GetRequestXml)

        ' A new result carries the enum's zero member, which must serialize both ways.
        Dim objCash As cServiceCallResult = w.TopUpCash("K1", 42, 10.5)
        Assert.Equal(eNumErrorStatus.NoError, objCash.m_eErrorCode)
        Assert.Contains("<dCashVal>10.5</dCashVal>", w.GetRequestXml)
        Assert.Contains("<m_eErrorCode xmlns=""http://poslinkloyaltyservice.pelvivioonline.com/"">NoError</m_eErrorCode>", w.GetResponseXml)
        Assert.IsType(Of cRedeemStruct)(w.TopUpCashByCard("K1", "6002", 20))
        Assert.Contains("<szCardNo>6002</szCardNo><dCashVal>20</dCashVal>", w.GetRequestXml)

        ' Only the first field sets m_bString, and the checks below match each value by its
        ' closing tag, so they pass whatever attributes or namespace prefix the m_szVal element
        ' carries.
        Dim arrFields() As cEmployeeSearchField = {New cEmployeeSearchField With {.m_szField = "Surname", .m_szVal = "Smith", .m_bString = True},
                                                   New cEmployeeSearchField With {.m_szField = "EmployeeID", .m_szVal = "E7"}}
        Assert.IsType(Of cEmployeeSearchResult)(w.EmployeeSearch("K1", arrFields, 7, 10))
        Assert.Contains(">Smith</m_szVal>", w.GetRequestXml)
        Assert.Contains(">E7</m_szVal>", w.GetRequestXml)
        Assert.Contains("EmployeeSearchResponse", w.GetResponseXml)
    End Sub

End Class
