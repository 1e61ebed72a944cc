Imports SoapApis.SoapApis

' The shared base every wrapper's caller uses (cSoapApiBase).
Public Class BaseTests

    ''' <summary>
    ''' cRec and cRecCopy are unrelated classes that share property names and types. A correct copy
    ''' therefore shows that CopyClass fills the target from the source's same-named properties, not
    ''' through any inheritance.
    ''' </summary>
    Public Class cRec
        Public Property Name As String
        Public Property Count As Integer
    End Class

    Public Class cRecCopy
        Public Property Name As String
        Public Property Count As Integer
    End Class

    <Fact>
    Public Sub BaseHelpers()
        ' A new base with no URL or credentials, so every helper below runs without any service
        ' behind it.
        Dim b As New cSoapApiBase
        ' DES with the key's first eight characters and the fixed IV, in Base64.
        Dim szEnc As String = b.Encrypt("hello", "12345678abc")
        ' The test checks the ciphertext with the framework's own DES decryptor, not with the
        ' base. A round trip can only pass if Encrypt really produced standard DES output in
        ' Base64.
        Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()
        Dim dec = des.CreateDecryptor(System.Text.Encoding.UTF8.GetBytes("12345678"), New Byte() {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF})
        Dim arr() As Byte = System.Convert.FromBase64String(szEnc)
        Assert.Equal("hello", System.Text.Encoding.UTF8.GetString(dec.TransformFinalBlock(arr, 0, arr.Length)))

        ' MakeAuthHeader returns only the Base64 credential, without the "Basic " scheme word. The
        ' service classes add that word when they build the request.
        b.UserName = "user" : b.Password = "pass"
        Assert.Equal("dXNlcjpwYXNz", b.MakeAuthHeader())

        ' True needs both the company code and the location code to be non-empty. A failure stores
        ' its reason in LastException.
        Assert.True(b.CheckVars("C1", "L1"))
        Assert.False(b.CheckVars("", "L1"))
        Assert.Equal("No Company Code Setup", b.LastException)

        ' The result keeps the host together with its port. The scheme and everything from the
        ' first path slash on are dropped.
        Assert.Equal("host.example:8080", b.DomainFromURL("https://host.example:8080/svc/a.asmx"))

        ' ClearExceptions resets the flags first, so ExceptionOccured and ConnectException reflect
        ' only the next call.
        b.ClearExceptions()
        b.HandleException(New System.Net.WebException("Unable to connect to the remote server"), 1)
        Assert.True(b.ExceptionOccured)
        Assert.True(b.ConnectException)

        ' CopyClass is shared and returns a new instance of the type argument, so it needs no
        ' cSoapApiBase instance.
        Dim objCopy As cRecCopy = cSoapApiBase.CopyClass(Of cRecCopy)(New cRec With {.Name = "n", .Count = 3})
        Assert.Equal("n", objCopy.Name)
        Assert.Equal(3, objCopy.Count)
    End Sub

    <Fact>
    Public Sub Encrypt_EmptyOrBadKey()
        Dim b As New cSoapApiBase
        ' Empty and Nothing plaintext both give an empty string, not an exception.
        Assert.Equal("", b.Encrypt("", "12345678"))
        Assert.Equal("", b.Encrypt(Nothing, "12345678"))
        ' A key under eight bytes makes DES throw; nothing comes back and the error is kept.
        Assert.Equal("", b.Encrypt("hello", "abc"))
        ' A failed encryption also returns an empty string, so LastException is the only way a
        ' caller can tell it apart from empty input.
        Assert.NotEmpty(b.LastException)
    End Sub

    <Fact>
    Public Sub MakeAuthHeader_NeedsBothParts()
        Dim b As New cSoapApiBase
        b.UserName = "user"
        ' With Password still unset, only half the credential exists, so the header comes back
        ' empty instead of encoding a partial value.
        Assert.Equal("", b.MakeAuthHeader())
    End Sub

    <Fact>
    Public Sub CheckVars_FirstErrorStaysAndNothingSkipsTheCheck()
        Dim b As New cSoapApiBase
        ' Nothing for both codes returns True, while empty strings fail below. Only "" counts as a
        ' missing code here.
        Assert.True(b.CheckVars(Nothing, Nothing))
        ' The company code is present and the location code is empty, so the location message is
        ' the one recorded.
        Assert.False(b.CheckVars("C1", ""))
        Assert.Equal("No Location Code Setup", b.LastException)
        b.ClearExceptions()
        ' Both codes are empty and the company code is checked first, so its message is the one
        ' recorded.
        Assert.False(b.CheckVars("", ""))
        Assert.Equal("No Company Code Setup", b.LastException)
        ' An earlier error does not let missing codes pass.
        Assert.False(b.CheckVars("C1", ""))
        ' LastException still holds the company message. The later location failure does not
        ' overwrite it until ClearExceptions runs.
        Assert.Equal("No Company Code Setup", b.LastException)
    End Sub

    <Fact>
    Public Sub DomainFromURL_NeedsSchemeAndPath()
        Dim b As New cSoapApiBase
        ' A URL with no path still yields the host.
        Assert.Equal("host.example", b.DomainFromURL("http://host.example"))
        ' Without a scheme separator the result is empty, even though a host-like part is present.
        Assert.Equal("", b.DomainFromURL("host.example/a/b"))
        ' A scheme with nothing after it yields an empty string.
        Assert.Equal("", b.DomainFromURL("http://"))
        ' Nothing is accepted and yields an empty string instead of throwing.
        Assert.Equal("", b.DomainFromURL(Nothing))
    End Sub

    <Fact>
    Public Sub HandleException_FlagsAndHttpMessage()
        Dim b As New cSoapApiBase
        ' One "could not be resolved" message sets three flags at once: DNSError, ResolveException
        ' and ConnectException.
        b.HandleException(New Exception("The remote name could not be resolved: 'x'"), 1)
        Assert.True(b.DNSError And b.ResolveException And b.ConnectException)

        b.ClearExceptions()
        ' A timeout sets TimeOutException only. ConnectException stays False, so callers can tell
        ' a slow server from an unreachable one.
        b.HandleException(New Exception("The operation has timed out"), 2)
        Assert.True(b.TimeOutException)
        Assert.False(b.ConnectException)

        b.ClearExceptions()
        ' A connection closed during a send is flagged both as a TLS error and as a closed
        ' connection.
        b.HandleException(New Exception("The underlying connection was closed: An unexpected error occurred on a send."), 3)
        Assert.True(b.TLSError And b.ConnectionClosedException)

        b.ClearExceptions()
        ' The server's complaint about the SOAPAction header is reported as
        ' MethodNotFoundException.
        b.HandleException(New Exception("Server did not recognize the value of HTTP Header SOAPAction"), 4)
        Assert.True(b.MethodNotFoundException)

        ' Not a connection failure: the text of the first <P> element becomes the message.
        b.ClearExceptions()
        b.HandleException(New Exception("<html><body><P>Service Unavailable</P></body></html>"), 5)
        Assert.Equal("Service Unavailable", b.LastException)

        ' Only a closing tag: the text before it back to the last '>' is taken.
        b.ClearExceptions()
        b.HandleException(New Exception("<b>Bad Gateway</P>"), 6)
        Assert.Equal("Bad Gateway", b.LastException)

        b.ClearExceptions()
        ' A Nothing exception is ignored and ExceptionOccured stays False.
        b.HandleException(Nothing, 7)
        Assert.False(b.ExceptionOccured)
    End Sub

End Class
