Imports SoapApis.SoapApis
Imports SoapApis.WebOrdersAPI

' Web orders: poll, order and at-store status, stock levels, payments (cWebOrdersAPISoapRequests).
Public Class WebOrdersTests

    ''' <summary>
    ''' One wrapper makes every web orders call in turn, so each capture check reads only the call
    ''' just before it.
    ''' </summary>
    <Fact>
    Public Sub PollStatusStockPayments()
        Dim w As New cWebOrdersAPISoapRequests
        w.Url = StandIn.Url("WebOrdersAPI.asmx")

        Assert.NotNull(w.SetPollMode("T1", "LOC1", 3, True))
        ' The Boolean goes out as lowercase "true".
        Assert.Contains("<bStart>true</bStart>", w.GetRequestXml)
        Assert.NotNull(w.PollWebOrders("T1", "LOC1", 3, 15, 12, 2026, 1, eOrderType.None, eOrderStatus.None, 5, "", "GUID-1"))
        Assert.Contains("<szPosGUID>GUID-1</szPosGUID>", w.GetRequestXml)
        Assert.Contains("PollWebOrdersResponse", w.GetResponseXml)
        Assert.NotNull(w.GetWebOrders("T1", "LOC1", 3, 15, 12, 2026, 1, eOrderType.None, eOrderStatus.None, 9001, True))
        ' Order numbers go out as one comma-separated string in szIDNos, not as a list.
        Assert.NotNull(w.SetOrdersPolled("T1", "LOC1", 3, "9001,9002"))
        Assert.Contains("<szIDNos>9001,9002</szIDNos>", w.GetRequestXml)

        Dim arrItems() As cWebTransItem = {New cWebTransItem With {.m_szDescription = "Tea", .m_iQty = 2},
                                           New cWebTransItem With {.m_szDescription = "Cake", .m_iQty = 1}}
        ' Each trans item is its own element, and the reply's m_eOrderStatus reads back as the
        ' None member.
        Dim objAtStore As cUpdateAtStoreStatusResult = w.UpdateAtStoreStatus("T1", "LOC1", 3, 9001, arrItems, eAtStoreStatus.None, 7.5)
        Assert.Equal(eOrderStatus.None, objAtStore.m_eOrderStatus)
        Assert.Contains(">Cake</m_szDescription>", w.GetRequestXml)
        Assert.Contains("<dPayTotal>7.5</dPayTotal>", w.GetRequestXml)
        Assert.NotNull(w.UpdateWebOrdersStatus("T1", "LOC1", 3, 9001, eOrderStatus.None, 15, 12, 2026, 10, 30, 0, False))
        ' The new order status goes out by member name.
        Assert.Contains("<eNewOrderStatus>None</eNewOrderStatus>", w.GetRequestXml)
        Assert.NotNull(w.UpdateReceiptPrintedStatus("T1", "LOC1", 3, 9001, ePrintOrderStatus.None))

        Assert.NotNull(w.UpdatePluStockLevel("T1", "LOC1", 3, 501, eInuse.None))
        Assert.Contains("<lPluNo>501</lPluNo>", w.GetRequestXml)
        Assert.NotNull(w.UpdateMultiPluStockLevel("T1", "LOC1", 3, "501,502", eInuse.None, True))
        Assert.Contains("UpdateMultiPluStockLevelResponse", w.GetResponseXml)
        Assert.NotNull(w.UpdatePluKeyboardAllocation("T1", "LOC1", 3, 1, 2, 3, 4, "Tea", 501, 15, 12, 2026, 500))
        ' The last argument, 500, is the one sent as lOldPLU.
        Assert.Contains("<lOldPLU>500</lOldPLU>", w.GetRequestXml)

        Assert.NotNull(w.AddPayment("T1", "LOC1", 3, 77, 9001, 4, 7.5))
        ' Customer, order and media numbers go out in that order, one after another, with nothing
        ' between them.
        Assert.Contains("<lCustomerNo>77</lCustomerNo><lOrderNo>9001</lOrderNo><lMediaNo>4</lMediaNo>", w.GetRequestXml)
        Assert.Contains("AddPaymentResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub DisposedWrapperReturnsDefaultsAndCallsThrow()
        Dim w As New cWebOrdersAPISoapRequests
        w.Url = StandIn.Url("WebOrdersAPI.asmx")
        ' After Dispose, Url reads as an empty string, Timeout as 0, and the next call raises
        ' NullReferenceException.
        w.Dispose()
        Assert.Equal("", w.Url)
        Assert.Equal(0, w.Timeout)
        Assert.Throws(Of NullReferenceException)(Function() w.ServiceTest("T1", "LOC1", 3))
    End Sub

End Class
