Imports SoapApis.SoapApis
Imports SoapApis.EposTabService

' Tabs: new tabs, link and unlink, tab stored, requests (cEposTabSoapRequests over the EposTabService proxy).
Public Class EposTabTests

    <Fact>
    Public Sub NewTabsLinkUnlinkStoredRequests()
        ' The wrapper keeps the XML of the last request and response. GetRequestXml and
        ' GetResponseXml are read right after each call, before the next call replaces them.
        Dim w As New cEposTabSoapRequests
        w.Url = StandIn.Url("EposTabService.asmx")

        Dim objTabs As cGetNewTabsResult = w.GetNewTabs("T1", "LOC1", 3, True, "REF-7")
        Assert.False(objTabs.m_bError)
        Assert.Contains("<szTabRef>REF-7</szTabRef>", w.GetRequestXml)
        Assert.Contains("GetNewTabsResponse", w.GetResponseXml)

        Assert.NotNull(w.LinkTab("T1", "LOC1", 3, 42, 1, 1001, "G-1"))
        ' The elements follow the parameter order: tab id, transaction type, offset, then GUID.
        Assert.Contains("<lTabID>42</lTabID><iTransType>1</iTransType><lTransOffset>1001</lTransOffset><szTransGUID>G-1</szTransGUID>", w.GetRequestXml)
        ' UnLinkTab sends the till number as the terminal number.
        Assert.NotNull(w.UnLinkTab("T1", "LOC1", 9, 42))
        Assert.Contains("<iTerminalNo>9</iTerminalNo><lTabID>42</lTabID>", w.GetRequestXml)
        Assert.Contains("UnLinkTabResponse", w.GetResponseXml)

        ' The Double 12.5 and the Booleans are serialized as "12.5" and lowercase "true"/"false".
        Assert.NotNull(w.TabStored("T1", "LOC1", 3, 42, 1, 1001, "G-1", 12.5, True, 4, False, 7, "Ann", 2))
        Assert.Contains("<dValue>12.5</dValue><bFinalized>true</bFinalized><lFinalMedia>4</lFinalMedia>", w.GetRequestXml)
        Assert.Contains("<szClerkName>Ann</szClerkName><iTransSaleType>2</iTransSaleType>", w.GetRequestXml)

        Assert.NotNull(w.CheckRequests("T1", "LOC1", 3, 5, "", "POS-1"))
        Assert.Contains("<szPOSGuid>POS-1</szPOSGuid>", w.GetRequestXml)
        ' The cRequestTransactionResult is sent as a nested object whose fields travel as elements
        ' named after them, such as m_szTransGUID.
        Dim objTrans As New cRequestTransactionResult With {.m_szTransGUID = "G-2", .m_iCovers = 2}
        Assert.NotNull(w.PostRequestResponse("T1", "LOC1", 3, objTrans, "RQ-1"))
        Assert.Contains(">G-2</m_szTransGUID>", w.GetRequestXml)
        Assert.Contains("PostRequestResponseResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub DisposedWrapperReturnsDefaultsAndCallsThrow()
        Dim w As New cEposTabSoapRequests
        w.Url = StandIn.Url("EposTabService.asmx")
        ' After Dispose, Url and GetResponseXml read as empty strings, but any call throws
        ' NullReferenceException. The wrapper cannot be reused.
        w.Dispose()
        Assert.Equal("", w.Url)
        Assert.Equal("", w.GetResponseXml)
        Assert.Throws(Of NullReferenceException)(Function() w.GetNewTabs("T1", "LOC1", 3, True, ""))
    End Sub

End Class
