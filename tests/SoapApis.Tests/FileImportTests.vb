Imports SoapApis.SoapApis
Imports SoapApis.EposFileImportService

' File import, updates, templates, sessions and heartbeat (cFileImportSoapRequests).
Public Class FileImportTests

    ' Opens the inner service's request building to the test.
    Private Class cService
        Inherits cFileImportSoapRequests.cFileImportService
        ''' <summary>
        ''' Exposes the inner service's protected GetWebRequest, so headers can be inspected without
        ''' sending a request.
        ''' </summary>
        Public Function Request(szUrl As String) As System.Net.HttpWebRequest
            Return CType(GetWebRequest(New Uri(szUrl)), System.Net.HttpWebRequest)
        End Function
    End Class

    ''' <summary>
    ''' Each test gets its own wrapper, so the last-request state is never shared between tests.
    ''' </summary>
    Private Function NewWrapper() As cFileImportSoapRequests
        Dim w As New cFileImportSoapRequests
        w.Url = StandIn.Url("FileImportService.asmx")
        Return w
    End Function

    <Fact>
    Public Sub SessionFilesTemplatesHeartbeat()
        Dim w As cFileImportSoapRequests = NewWrapper()
        ' ServiceTest reports the company check through m_eCompanyError, not through an exception.
        Dim objTest As cServiceTestResult = w.ServiceTest("C1", "L1", 3, "web", "pw")
        Assert.Equal(eNumErrorStatus.NoError, objTest.m_eCompanyError)

        ' LogonSession reports its outcome through m_eErrorCode on the cLoginResult.
        Dim objLogon As cLoginResult = w.LogonSession("C1", "L1", 3, 77, eLoginJobCodes.None, eApplicationType.None)
        Assert.Equal(eNumErrorStatus.NoError, objLogon.m_eErrorCode)
        Assert.IsType(Of cGetUpdateFileResult)(w.GetFile("T1", "a.txt", eApplicationType.None))
        Assert.False(w.DeleteFile("T1", "a.txt", eApplicationType.None).m_bError)
        Assert.IsType(Of cLoginResult)(w.LogOffSession("T1", eApplicationType.None))

        Assert.False(w.GetTemplates("C1").m_bError)
        ' The stand-in answers AddTemplate with the Boolean sent (bDelete).
        Dim objTemplate As New cWebTemplate With {.m_szTemplateLine = New String() {"line 1", "line 2"}}
        Assert.True(w.AddTemplate("C1", objTemplate, True))
        Assert.False(w.AddTemplate("C1", objTemplate, False))

        ' An m_lErrorCode of zero is the success value expected from HeartBeatv4.
        Dim objBeat As cHeartBeatv4Result = w.HeartBeatv4(New cEcrInfo4, eApplicationType.None, "PC1", "4.8", "Win10", enumWindowsUpdateStatus.None, True, 2)
        Assert.Equal(0, objBeat.m_lErrorCode)
        w.Dispose()
    End Sub

    <Fact>
    Public Sub Licence_RefusalReachesCaller()
        Dim w As cFileImportSoapRequests = NewWrapper()
        ' The server's refusal is not turned into a result object; it reaches the caller as a
        ' SoapException. ThrowsAny also accepts subclasses, and the message names the method that
        ' was refused.
        Dim ex = Assert.ThrowsAny(Of System.Web.Services.Protocols.SoapException)(Function() w.CheckPosLinkLicence("C1", "L1", 3, "d", "127.0.0.1", 5, "PC", True, "", "1.0", 10, False, 1, 10, True, 2))
        Assert.Contains("CheckPosLinkLicence", ex.Message)
        Assert.ThrowsAny(Of System.Web.Services.Protocols.SoapException)(Function() w.GetLicenceNumber("C1", "L1", 3, "d", "127.0.0.1", "PC", "1.0", 1))
        Assert.ThrowsAny(Of System.Web.Services.Protocols.SoapException)(Function() w.GetLicenceFilev2(5, "PC", 3, "d", "127.0.0.1", "1.0"))
    End Sub

    <Fact>
    Public Sub InnerService_AuthHeaderAndDispose()
        Dim s As New cService
        s.Url = StandIn.Url("FileImportService.asmx")
        ' An empty AuthHeader sends no Authorization header; a set one goes out after "Basic ".
        Assert.Null(s.Request(s.Url).Headers("Authorization"))
        s.AuthHeader = "dXNlcjpwYXNz"
        ' The header is exactly "Basic " followed by the stored value, with nothing else added.
        Assert.Equal("Basic dXNlcjpwYXNz", s.Request(s.Url).Headers("Authorization"))
        ' Nothing, like an empty value, sends no Authorization header.
        s.AuthHeader = Nothing
        Assert.Null(s.Request(s.Url).Headers("Authorization"))

        Dim w As cFileImportSoapRequests = NewWrapper()
        ' After Dispose, Url and AuthHeader read as empty strings, and any call throws
        ' NullReferenceException.
        w.Dispose()
        Assert.Equal("", w.Url)
        Assert.Equal("", w.AuthHeader)
        Assert.Throws(Of NullReferenceException)(Function() w.GetFile("T1", "a.txt", eApplicationType.None))
    End Sub

    <Fact>
    Public Sub HeadOfficeAsync_UserStateComesBack()
        ' The generated FileImportService proxy is driven directly here, without the wrapper.
        Dim p As New FileImportService
        p.Url = StandIn.Url("FileImportService.asmx")
        Dim objDone As New System.Threading.ManualResetEvent(False)
        Dim objArgs As UpdateCallSys_HeadOfficeCompletedEventArgs = Nothing
        AddHandler p.UpdateCallSys_HeadOfficeCompleted, Sub(sender, e)
                                                            objArgs = e
                                                            objDone.Set()
                                                        End Sub
        ' "state-1" is the user state, which is handed back in the completed event's arguments.
        p.UpdateCallSys_HeadOfficeAsync(12, "Head office", eDatabaseOperation.None, "state-1")
        ' Waits up to 20 seconds for the completion event raised on another thread.
        Assert.True(objDone.WaitOne(20000))
        Assert.Null(objArgs.Error)
        Assert.Equal("state-1", objArgs.UserState)
        Assert.NotNull(objArgs.Result)
    End Sub

End Class
