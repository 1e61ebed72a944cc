Imports SoapApis.SoapApis

' Vouchers, and connection settings and XML capture, on the voucher wrapper.
Public Class VoucherTests

    ' Opens the inner service's request building to the test.
    Private Class cService
        Inherits cPosLinkVoucherSoapRequests.cPosLinkVoucherService
        ''' <summary>
        ''' GetWebRequest is Protected on the service, so this subclass wraps it to hand the built
        ''' request to the test.
        ''' </summary>
        Public Function Request(szUrl As String) As System.Net.HttpWebRequest
            Return CType(GetWebRequest(New Uri(szUrl)), System.Net.HttpWebRequest)
        End Function
    End Class

    <Fact>
    Public Sub IssueUseReversePoll()
        Dim w As New cPosLinkVoucherSoapRequests
        w.Url = StandIn.Url("PosLinkVoucherWebService.asmx")
        ' Each voucher operation is called once and checked by a request field or by the name of
        ' its reply element.
        Assert.NotNull(w.OnIssueVoucher("K1", 1001, 55, 15, 12, 2026, 10, 30, 1))
        Assert.Contains("<lVoucherNo>1001</lVoucherNo>", w.GetRequestXml)
        Assert.NotNull(w.OnIssueMultiVoucher("K1", "1001,1002", 55, 15, 12, 2026, 10, 30, "1,1"))
        Assert.Contains("OnIssueMultiVoucherResponse", w.GetResponseXml)
        Assert.NotNull(w.OnUseVoucher("K1", "1001", 55, 15, 12, 2026, 10, 31, True, False))
        Assert.NotNull(w.OnReverseVoucher("K1", "REF1"))
        Assert.Contains("<szRef>REF1</szRef>", w.GetRequestXml)
        Assert.NotNull(w.PollReceiptVouchers("K1", True))
        Assert.Contains("PollReceiptVouchersResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub ConnectionSettingsAndCapture()
        Dim s As New cService
        s.Url = StandIn.Url("PosLinkVoucherWebService.asmx")
        Dim b As New cSoapApiBase With {.UserName = "user", .Password = "pass"}
        s.AuthHeader = b.MakeAuthHeader()
        s.KeepAliveService = False
        s.SendChunked = True
        Dim r As System.Net.HttpWebRequest = s.Request(s.Url)
        Assert.Equal("Basic dXNlcjpwYXNz", r.Headers("Authorization"))
        Assert.False(r.KeepAlive)
        Assert.True(r.SendChunked)
        ' The built request's ServicePoint reports a connection limit of 6.
        Assert.Equal(6, r.ServicePoint.ConnectionLimit)

        ' Chunking is turned off again before the real call is made.
        s.SendChunked = False
        s.AddHeader("<Audit xmlns=""urn:audit""><User>u1</User></Audit>")
        Assert.NotNull(s.ServiceTest("K1"))
        Dim szRequest As String = s.GetRequestXml
        Assert.Contains("<soap:Header><Audit xmlns=""urn:audit""><User>u1</User></Audit></soap:Header><soap:Body><ServiceTest", szRequest)
        ' The stand-in answers the header back; the proxy reads the body with it cut, the capture keeps it.
        Assert.Contains("<User>u1</User>", s.GetResponseXml)
        Assert.Contains("ServiceTestResponse", s.GetResponseXml)

        ' ClearHeaders removes the added header, so the next request has no Header element at all.
        s.ClearHeaders()
        s.ServiceTest("K2")
        Assert.DoesNotContain("Header", s.GetRequestXml)
        Assert.Contains("<szKey>K2</szKey>", s.GetRequestXml)
    End Sub

    <Fact>
    Public Sub Wrapper_AfterDisposeReturnsDefaultsAndCallsThrow()
        ' Dispose leaves Url and GetRequestXml empty and KeepAliveService False, and the next call
        ' raises NullReferenceException.
        Dim w As New cPosLinkVoucherSoapRequests
        w.Url = StandIn.Url("x")
        w.Dispose()
        Assert.Equal("", w.Url)
        Assert.Equal("", w.GetRequestXml)
        Assert.False(w.KeepAliveService)
        Assert.Throws(Of NullReferenceException)(Function() w.ServiceTest("K"))
    End Sub

    <Fact>
    Public Sub CutShortResponse_ParseErrorReachesCallerAndCaptureIsCleared()
        Dim s As New cService
        s.Url = StandIn.Url("PosLinkVoucherWebService.asmx")
        Assert.NotNull(s.ServiceTest("K1"))
        Assert.Contains("ServiceTestResponse", s.GetResponseXml)
        Using objHost As New OneReply("<s:Envelope xmlns:s=""http://schemas.xmlsoap.org/soap/envelope/""><s:Body><ServiceTestResponse")
            s.Url = objHost.Url
            Dim ex As InvalidOperationException = Assert.Throws(Of InvalidOperationException)(Function() s.ServiceTest("K2"))
            ' The reply's own parse error, where it is cut, and not a missing root.
            Assert.Equal(1, Assert.IsType(Of System.Xml.XmlException)(ex.InnerException).LineNumber)
        End Using
        Assert.Equal("", s.GetResponseXml)
    End Sub

    <Fact>
    Public Sub Wrapper_ConnectionFailureReachesCaller()
        Dim w As New cPosLinkVoucherSoapRequests
        ' Nothing listens here, so the connection itself fails.
        w.Url = "http://127.0.0.1:1/none.asmx"
        ' The WebException from the failed connection reaches the caller unwrapped.
        Assert.ThrowsAny(Of System.Net.WebException)(Function() w.ServiceTest("K"))
    End Sub

End Class
