Imports SoapApis.SoapApis

' Hotel PMS on the Rezlynx wrapper: log in, post to a room, Z reads, analysis and pay type lists.
Public Class RezlynxTests

    ''' <summary>
    ''' Each Rezlynx test starts from a new wrapper aimed at the router path on the local host.
    ''' </summary>
    Private Function Wrapper() As cRezlynxSoapRequests
        Dim w As New cRezlynxSoapRequests
        w.Url = StandIn.Url("rlxsoaprouter/rlxsoap.asmx")
        Return w
    End Function

    <Fact>
    Public Sub LogInPostZReadLists()
        Dim w As cRezlynxSoapRequests = Wrapper()
        ' XML reads CR LF back as LF, so a changed string shows the session ID was replaced by the reply's.
        Dim szSession As String = "S1" & vbCrLf & "A"
        ' szSession is passed ByRef; a zero ExceptionCode means the reply carried no error.
        Assert.Equal(0, w.LogIn("SITE1", 7, "OP1", "pw", szSession).ExceptionCode)
        ' The value matches the reply's parsed session text, with CR LF turned into LF, not the
        ' string passed in.
        Assert.Equal("S1" & vbLf & "A", szSession)

        ' The posting method enum goes out by member name, with the booking reference as
        ' PostingParameter right after it.
        Assert.NotNull(w.pmschg_RoomFreePosting("S1", cRezlynxSoapRequests.epmsbkg_RoomFreePostingMethod.PostingMethod_Booking_RoomRef, "BK1/1", 1, "BAR", "Drinks", 2, 12.5D, 3))
        Assert.Contains("<PostingMethod>PostingMethod_Booking_RoomRef</PostingMethod><PostingParameter>BK1/1</PostingParameter>", w.GetRequestXml)

        Dim objHeader As New cRezlynxSoapRequests.FinancialTransactionHeader With {.AnalysisCode = "FOOD", .ExternalInvoiceNo = "INV9"}
        Dim arrTrans() As cRezlynxSoapRequests.FinancialTransaction = {
            New cRezlynxSoapRequests.FinancialTransaction With {.AnalysisCode = "FOOD", .Description = "Steak", .ShiftNo = 2},
            New cRezlynxSoapRequests.FinancialTransaction With {.AnalysisCode = "BAR", .Description = "Wine", .ShiftNo = 2}}
        Assert.NotNull(w.pmschg_PostToRoom("S1", cRezlynxSoapRequests.epmsbkg_RoomFreePostingMethod.PostingMethod_TelExtNo, "204", 1, objHeader, arrTrans))
        Dim szRequest As String = w.GetRequestXml
        Assert.Contains("<PostingMethod>PostingMethod_TelExtNo</PostingMethod>", szRequest)
        Assert.Contains("<ExternalInvoiceNo>INV9</ExternalInvoiceNo></Header>", szRequest)
        Assert.Contains("<FinancialTransaction><AnalysisCode>FOOD</AnalysisCode><Description>Steak</Description>", szRequest)
        Assert.Contains("<FinancialTransaction><AnalysisCode>BAR</AnalysisCode><Description>Wine</Description>", szRequest)

        ' Amounts go out as "100" and "250.75", and UserTag1 shows up only on the record that sets
        ' it, so unset tags are left out.
        Dim objPayments As New cRezlynxSoapRequests.ZReadPayments With {.Payments = {
            New cRezlynxSoapRequests.ZReadPayment With {.PayTypeCode = "CASH", .Amount = 100D},
            New cRezlynxSoapRequests.ZReadPayment With {.PayTypeCode = "VISA", .Amount = 250.75D, .UserTag1 = "T1"}}}
        Dim objSales As New cRezlynxSoapRequests.ZReadSales With {.Sales = {
            New cRezlynxSoapRequests.ZReadSale With {.AnalysisCode = "FOOD", .Amount = 300D, .UserTag2 = "T2"}}}
        Assert.Equal(0, w.pmsped_PostZRead("S1", objPayments, objSales).ExceptionCode)
        szRequest = w.GetRequestXml
        ' This check pins the order of the elements inside each payment and that the Payments
        ' element closes right after the last one.
        Assert.Contains("<ZReadPayment><PayTypeCode>CASH</PayTypeCode><Amount>100</Amount></ZReadPayment><ZReadPayment><PayTypeCode>VISA</PayTypeCode><Amount>250.75</Amount><UserTag1>T1</UserTag1></ZReadPayment></Payments>", szRequest)
        Assert.Contains("<Sales><ZReadSale><AnalysisCode>FOOD</AnalysisCode><Amount>300</Amount><UserTag2>T2</UserTag2></ZReadSale></Sales>", szRequest)

        ' objAnal starts as Nothing and is passed ByRef, so the wrapper may fill it from the
        ' reply.
        Dim objAnal As cRezlynxSoapRequests.cpmscfg_AnalList = Nothing
        Assert.Equal(0, w.pmscfg_AnalList("S1", objAnal).ExceptionCode)
        Assert.Contains("pmscfg_AnalListResponse", w.GetResponseXml)
        Dim objPay As cRezlynxSoapRequests.cpmscfg_PayTypeList = Nothing
        Assert.Equal(0, w.pmscfg_PayTypeList("S1", objPay).ExceptionCode)
        Assert.Contains("pmscfg_PayTypeListResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub ZRead_NothingListNotSent_EmptyListSentBare()
        Dim w As cRezlynxSoapRequests = Wrapper()
        ' A Nothing payments list sends no PaymentsList element at all, while an empty ZReadSales
        ' goes out as a bare self-closing SalesList.
        Assert.NotNull(w.pmsped_PostZRead("S1", Nothing, New cRezlynxSoapRequests.ZReadSales))
        Dim szRequest As String = w.GetRequestXml
        Assert.DoesNotContain("PaymentsList", szRequest)
        Assert.Contains("<SalesList />", szRequest)
    End Sub

    <Fact>
    Public Sub Lists_NoListInReply_CallerKeepsOwn()
        ' The wrapper sends no list, so the stand-in's echo carries none back.
        Dim w As cRezlynxSoapRequests = Wrapper()
        ' The caller's own list object is passed ByRef, and Assert.Same shows the variable still
        ' points to that same object after the call.
        Dim objMine As New cRezlynxSoapRequests.cpmscfg_AnalList
        Dim objAnal As cRezlynxSoapRequests.cpmscfg_AnalList = objMine
        Assert.NotNull(w.pmscfg_AnalList("S1", objAnal))
        Assert.Same(objMine, objAnal)
    End Sub

    <Fact>
    Public Sub WrapperEnums_MirrorProxyEnums()
        ' The wrapper hands its enums to the proxy by number; the proxy sends the member's name.
        Assert.Equal([Enum].GetNames(GetType(cRezlynxSoapRequests.epmsbkg_RoomFreePostingMethod)), [Enum].GetNames(GetType(Global.SoapApis.Rezlynx.epmsbkg_RoomFreePostingMethod)))
        Assert.Equal([Enum].GetNames(GetType(cRezlynxSoapRequests.epmsbkg_RoomFolioInfoReq_RetrievalMethod)), [Enum].GetNames(GetType(Global.SoapApis.Rezlynx.epmsbkg_RoomFolioInfoReq_RetrievalMethod)))
        Assert.Equal([Enum].GetNames(GetType(cRezlynxSoapRequests.enm_AnalCodeRestrictions)), [Enum].GetNames(GetType(Global.SoapApis.Rezlynx.enm_AnalCodeRestrictions)))
        Dim w As cRezlynxSoapRequests = Wrapper()
        Dim objItem As cRezlynxSoapRequests.cpmsbkg_RoomFolioInfoV2Item = Nothing
        ' objItem starts as Nothing and is passed ByRef; the check shows the retrieval method is
        ' sent by member name.
        Assert.NotNull(w.pmsbkg_GetRoomFolioInfoV2("S1", cRezlynxSoapRequests.epmsbkg_RoomFolioInfoReq_RetrievalMethod.RetrievalMethod_TelExtNo, "204", objItem))
        Assert.Contains("<RetrievalMethod>RetrievalMethod_TelExtNo</RetrievalMethod>", w.GetRequestXml)
    End Sub

    <Fact>
    Public Sub LogIn_ConnectionFailureReachesCaller_SessionUnchanged()
        Dim w As New cRezlynxSoapRequests
        ' Nothing listens here, so the connection itself fails.
        w.Url = "http://127.0.0.1:1/rlxsoap.asmx"
        Dim szSession As String = "OLD"
        ' The WebException reaches the caller unwrapped.
        Assert.ThrowsAny(Of System.Net.WebException)(Function() w.LogIn("SITE1", 7, "OP1", "pw", szSession))
        ' After the failed call szSession still holds its old value.
        Assert.Equal("OLD", szSession)
    End Sub

End Class
