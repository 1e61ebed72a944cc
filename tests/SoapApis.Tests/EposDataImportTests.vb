Imports SoapApis.SoapApis

' EPOS data import: cEposDataImportService over the EPOSDataImport proxy.
Public Class EposDataImportTests

    ' Keeps what each request carried when it went out, and opens request building to the test.
    Private Class cService
        Inherits cEposDataImportService
        ''' <summary>
        ''' Holds one entry per outgoing request, formatted as the Authorization header, a bar, then
        ''' KeepAlive. "-" stands in for a request that carried no Authorization header.
        ''' </summary>
        Public m_arrSent As New List(Of String)
        ''' <summary>
        ''' GetWebResponse runs after the request is fully built, so the headers and KeepAlive it
        ''' sees are the ones GetWebRequest applied.
        ''' </summary>
        Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
            Dim r As System.Net.HttpWebRequest = CType(request, System.Net.HttpWebRequest)
            m_arrSent.Add(If(r.Headers("Authorization"), "-") & "|" & r.KeepAlive)
            Return MyBase.GetWebResponse(request)
        End Function
        ''' <summary>
        ''' Exposes the protected GetWebRequest, so the test can inspect a request's ServicePoint
        ''' without sending anything.
        ''' </summary>
        Public Function Request(szUrl As String) As System.Net.HttpWebRequest
            Return CType(GetWebRequest(New Uri(szUrl)), System.Net.HttpWebRequest)
        End Function
    End Class

    <Fact>
    Public Sub ImportCallsWithAuthAndKeepAlive()
        Dim s As New cService
        s.Url = StandIn.Url("EposDataImport/eposdataimport.asmx")
        s.AuthHeader = New cSoapApiBase With {.UserName = "user", .Password = "pass"}.MakeAuthHeader()
        ' KeepAliveService False must show up as KeepAlive False on every request sent.
        s.KeepAliveService = False
        ' The Boolean result is the bDeleteFirst that was sent.
        Assert.True(s.ReceivePosLinkFile("C1", "L1", 3, 15, 12, 2026, "a.jnl", New Byte() {1, 2, 3}, 3, True))
        ' Sending False returns False, the mirror of the call above.
        Assert.False(s.ReceivePosLinkFile("C1", "L2", 4, 15, 12, 2026, "b.jnl", New Byte() {4, 5}, 2, False))
        Dim szError As String = "E1"
        ' szError is passed by reference and comes back unchanged as "E1" alongside an empty list.
        Assert.Empty(s.GetTAList("C1", "L1", 3, 15, 12, 2026, szError))
        Assert.Equal("E1", szError)
        Assert.NotNull(s.ImportRezData("C1", "L1", 15, 12, 2026, 2, "user", "pass"))
        ' Four calls give four entries, and every one carried the same Authorization and
        ' keep-alive settings.
        Assert.Equal(4, s.m_arrSent.Count)
        Assert.All(s.m_arrSent, Sub(x) Assert.Equal("Basic dXNlcjpwYXNz|False", x))
    End Sub

    <Fact>
    Public Sub Settings_DefaultsEmptyAuthAndConnectionLimit()
        Dim s As New cService
        s.Url = StandIn.Url("EposDataImport/eposdataimport.asmx")
        ' Keep-alive is on by default; an empty auth header sends no Authorization.
        Assert.NotNull(s.ImportFourthEmployees("C1", "user", "pass"))
        ' Single also proves that exactly one request went out.
        Assert.Equal("-|True", s.m_arrSent.Single())

        ' A limit of zero leaves the host's service point as it is; a positive one sets it.
        s.ConnectionLimit = 0
        ' The host's current limit is read first, so the test holds whatever the process default
        ' happens to be.
        Dim iBefore As Integer = System.Net.ServicePointManager.FindServicePoint(New Uri("http://j4-limit.example/")).ConnectionLimit
        Assert.Equal(iBefore, s.Request("http://j4-limit.example/a.asmx").ServicePoint.ConnectionLimit)
        ' ServicePoint objects are shared per host through ServicePointManager, so this limit
        ' applies to every request to that host in the process.
        s.ConnectionLimit = iBefore + 3
        Assert.Equal(iBefore + 3, s.Request("http://j4-limit.example/a.asmx").ServicePoint.ConnectionLimit)
    End Sub

    <Fact>
    Public Sub Async_ImportCompletesThroughEvent()
        ' The plain service class is used here, so completion goes through its own event with no
        ' overrides.
        Dim s As New cEposDataImportService
        s.Url = StandIn.Url("EposDataImport/eposdataimport.asmx")
        ' The completion event fires on another thread. The ManualResetEvent lets the test block
        ' for up to 20 seconds until it arrives.
        Dim objDone As New System.Threading.ManualResetEvent(False)
        Dim objArgs As Global.SoapApis.EPOSDataImportWebService.ReceivePosLinkFileCompletedEventArgs = Nothing
        AddHandler s.ReceivePosLinkFileCompleted, Sub(sender, e)
                                                      objArgs = e
                                                      objDone.Set()
                                                  End Sub
        ' "state1" is the user state. It must come back unchanged in the event arguments so
        ' callers can match replies to calls.
        s.ReceivePosLinkFileAsync("C1", "L1", 3, 15, 12, 2026, "a.jnl", New Byte() {1}, 1, True, "state1")
        Assert.True(objDone.WaitOne(20000))
        Assert.Null(objArgs.Error)
        Assert.Equal("state1", objArgs.UserState)
        ' Result echoes the bDeleteFirst value of True, just as the synchronous call does.
        Assert.True(objArgs.Result)
    End Sub

End Class
