Imports SoapApis.SoapApis

' Web proxy settings (cProxy).
Public Class ProxyTests

    <Fact>
    Public Sub GetProxyAndInitProxy()
        ' An address with port 8080 gives a proxy Address with the port added and a trailing
        ' slash; the third argument True turns on BypassProxyOnLocal.
        Dim r As cProxy.cGetProxyResult = cProxy.GetProxy(True, False, False, True, "http://proxy.local", 8080, "u", "p", "dom")
        Assert.True(r.m_bOK)
        Assert.Equal(New Uri("http://proxy.local:8080/"), r.m_objProxy.Address)
        Assert.True(r.m_objProxy.BypassProxyOnLocal)
        Dim cred = r.m_objProxy.Credentials.GetCredential(New Uri("http://proxy.local:8080/"), "Basic")
        Assert.Equal("u", cred.UserName)
        Assert.Equal("dom", cred.Domain)
        Assert.Null(r.m_objProxy.Credentials.GetCredential(New Uri("http://proxy.local:8080/"), "NTLM"))

        Dim i As cProxy.cGetProxyResult = cProxy.InitProxy(False, "proxy.local", 3128, "", "", "", False, False, True, True, True, True)
        Assert.Equal(New Uri("http://proxy.local:3128/"), i.m_objProxy.Address)
        Assert.True(i.m_objProxy.UseDefaultCredentials)
        Assert.True(i.m_bIgnore100Continue And i.m_bDisableKeepAliveOnWebServices And i.m_bSendDataInChunksOnWebServices)
    End Sub

    <Fact>
    Public Sub GetProxy_NoProxyCases()
        ' Both of these argument sets return a result with no proxy object.
        Assert.Null(cProxy.GetProxy(False, False, True, False, "http://proxy.local", 80, "", "", "").m_objProxy)
        Assert.Null(cProxy.GetProxy(False, False, False, False, "abc", 80, "", "", "").m_objProxy)
        ' An address New Uri cannot parse leaves no proxy, and the result still reads OK.
        Dim r = cProxy.GetProxy(False, False, False, True, "not a uri at all", 0, "", "", "")
        Assert.True(r.m_bOK)
        Assert.Null(r.m_objProxy)
        ' A Nothing address raises NullReferenceException out of GetProxy instead of returning a
        ' result.
        Assert.Throws(Of NullReferenceException)(Function() cProxy.GetProxy(False, False, False, False, Nothing, 80, "", "", ""))
    End Sub

    <Fact>
    Public Sub GetProxy_PlainCredentialsAnswerAnyScheme()
        ' With no domain given, the credentials answer the NTLM scheme too, and
        ' UseDefaultCredentials stays False.
        Dim r = cProxy.GetProxy(False, True, False, False, "proxy.local", 3128, "u", "", "")
        Assert.False(r.m_objProxy.UseDefaultCredentials)
        Dim cred = r.m_objProxy.Credentials.GetCredential(New Uri("http://proxy.local:3128/"), "NTLM")
        Assert.Equal("u", cred.UserName)
    End Sub

    <Fact>
    Public Sub InitProxy_FlagsKeptWhenGlobalSettingsIgnored()
        ' When the first argument is True no proxy is built, yet the flags are still copied onto
        ' the result.
        Dim i = cProxy.InitProxy(True, "proxy.local", 3128, "", "", "", False, False, False, True, False, True)
        Assert.Null(i.m_objProxy)
        Assert.True(i.m_bIgnoreGlobalProxySettings And i.m_bIgnore100Continue And i.m_bSendDataInChunksOnWebServices)
        Assert.False(i.m_bDisableKeepAliveOnWebServices)
    End Sub

End Class
