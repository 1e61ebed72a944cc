Imports System.IO
Imports System.Text.Encoding
Imports System.Text
Imports System.Security
Imports System.Security.Cryptography
Imports Newtonsoft.Json


Namespace SoapApis

    Public Class cSoapApiBase

        ''' <summary>
        ''' Encrypts strText with DES in CBC mode and returns the ciphertext as Base64. An empty or
        ''' Nothing input returns String.Empty and leaves LastException untouched. Any failure also
        ''' returns String.Empty, but it records the exception message in LastException. A caller
        ''' can therefore tell a real error from empty input only by checking LastException.
        ''' </summary>
        Public Function Encrypt(ByVal strText As String, ByVal strEncrKey As String) As String

            ' The IV is eight bytes, which is the DES block size. It is the same on every call, so
            ' the same text and key always give the same Base64 output.
            Dim byKey() As Byte,
                IV() As Byte = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF},
                szReturn As String = String.Empty

            ' Both crypto objects stay Nothing until the Try creates them. The cleanup calls after
            ' the Try rely on this, because they skip Nothing.
            If strText Is Nothing = False AndAlso strText.Length > 0 Then

                byKey = New Byte() {}
                Dim des As New DESCryptoServiceProvider()
                Dim ms As IO.MemoryStream = Nothing
                Dim cs As CryptoStream = Nothing
                Dim inputByteArray() As Byte

                Try

                    ' Only the first eight characters of the key are used. DES needs exactly eight
                    ' key bytes, so a key with fewer than eight characters, or with characters
                    ' that take more than one UTF-8 byte, fails in CreateEncryptor. That failure
                    ' lands in the Catch and the method returns String.Empty.
                    byKey = System.Text.Encoding.UTF8.GetBytes(Left(strEncrKey, IV.Length))
                    inputByteArray = System.Text.Encoding.UTF8.GetBytes(strText)
                    ms = New IO.MemoryStream()

                    ' The CryptoStream writes into ms. Encrypted bytes pile up in memory and are
                    ' read back once the final block is flushed.
                    cs = New CryptoStream(ms, des.CreateEncryptor(byKey, IV), CryptoStreamMode.Write)
                    cs.Write(inputByteArray, 0, inputByteArray.Length)
                    ' FlushFinalBlock adds the padding and writes the last block. If ms were read
                    ' before this call, the output would be missing its final bytes.
                    cs.FlushFinalBlock()

                    ' ms.ToArray returns the whole buffer from position zero, so the Base64 string
                    ' covers every encrypted byte.
                    szReturn = System.Convert.ToBase64String(ms.ToArray)

                Catch ex As Exception

                    ' The message is stored straight in the field rather than through the
                    ' LastException setter. The outcome is the same.
                    m_szLastException = ex.Message
                    szReturn = String.Empty

                End Try

                ' Cleanup runs on both success and failure. The crypto stream is closed before ms
                ' because it wraps ms.
                des.Clear()
                ' This call takes cs ByRef, so the local is set to Nothing afterwards.
                CloseCryptoStream(cs)
                CloseMemoryStream(ms)

            End If

            Return szReturn

        End Function

        ''' <summary>
        ''' Makes a copy by serialising inClassValue to JSON with Json.NET and reading it back as T.
        ''' The copy shares no references with the source. Only what Json.NET serialises by default
        ''' survives the round trip. The function has no declared return type, so the result comes
        ''' back typed as Object.
        ''' </summary>
        Public Shared Function CopyClass(Of T)(inClassValue As Object)

            Dim json As String
            json = JsonConvert.SerializeObject(inClassValue)

            ' Assigning to the function name sets the return value. The function exits straight
            ' after this line.
            CopyClass = JsonConvert.DeserializeObject(Of T)(json)

        End Function

        ''' <summary>
        ''' Closes and disposes ms and ignores any error from either step. Because ms is ByRef, the
        ''' caller's own variable ends as Nothing, so calling this again on it does nothing.
        ''' </summary>
        Public Shared Sub CloseMemoryStream(ByRef ms As MemoryStream)

            If ms Is Nothing = False Then

                Try

                    ms.Close()

                Catch ex As Exception


                End Try

                ' Dispose runs in its own Try, so it still runs when Close has thrown.
                Try

                    ms.Dispose()

                Catch ex As Exception


                End Try

                ' This clears the caller's reference, which is possible only because the parameter
                ' is ByRef.
                ms = Nothing

            End If

        End Sub

        ''' <summary>
        ''' Works the same way as CloseMemoryStream, but for a CryptoStream. Close and Dispose each
        ''' swallow their own errors, and the caller's variable is set to Nothing.
        ''' </summary>
        Public Shared Sub CloseCryptoStream(ByRef cs As CryptoStream)

            If cs Is Nothing = False Then

                Try

                    cs.Close()

                Catch ex As Exception


                End Try

                Try

                    cs.Dispose()

                Catch ex As Exception


                End Try

                ' The caller's variable ends as Nothing, so a second call on it is skipped.
                cs = Nothing

            End If

        End Sub

        ''' <summary>
        ''' Builds the Base64 value of "UserName:Password" for HTTP Basic authentication. The "Basic
        ''' " prefix is not included. For example, user "ab" with password "cd" gives "ab:cd", which
        ''' becomes "YWI6Y2Q=".
        ''' </summary>
        Public Function MakeAuthHeader() As String

            Dim szUserPass As String

            ' The getters turn Nothing into String.Empty, so .Length cannot fail here. If either
            ' value is blank, no header is made.
            If UserName.Length > 0 AndAlso Password.Length > 0 Then

                szUserPass = UserName + ":" + Password
                Dim szAuthHeader As String = String.Empty

                Try

                    ' Any encoding error is ignored. In that case the method returns String.Empty,
                    ' just as it does for missing credentials.
                    szAuthHeader = System.Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(szUserPass))

                Catch ex As Exception


                End Try

                Return szAuthHeader

            Else

                Return String.Empty

            End If

        End Function

#Region "Properties"
        ''' <summary>
        ''' These three fields back DisableKeepAliveOnWebServices, WebServiceTimeout and
        ''' SendChunked. They are declared here rather than in the Variables region.
        ''' </summary>
        Private m_bDisableKeepAliveService As Boolean,
                m_iTimeOutSeconds As Integer,
                m_bSendChunked As Boolean

        ''' <summary>
        ''' Like the other string properties in this class, the getter never returns Nothing.
        ''' Callers can use .Length on the result without a null check.
        ''' </summary>
        Public Property URL() As String
            Get
                If m_szURL Is Nothing Then

                    Return String.Empty

                Else

                    Return m_szURL

                End If
            End Get

            Set(ByVal Value As String)
                m_szURL = Value
            End Set
        End Property

        Public Property UserName() As String
            Get
                If m_szUserName Is Nothing Then

                    Return String.Empty

                Else

                    Return m_szUserName

                End If
            End Get

            Set(ByVal Value As String)
                m_szUserName = Value
            End Set
        End Property

        Public Property Password() As String
            Get
                If m_szPassword Is Nothing Then

                    Return String.Empty

                Else

                    Return m_szPassword

                End If
            End Get

            Set(ByVal Value As String)
                m_szPassword = Value
            End Set
        End Property

        Public Property LocationCode() As String
            Get
                If m_szLocationCode Is Nothing Then

                    Return String.Empty

                Else

                    Return m_szLocationCode

                End If
            End Get

            Set(ByVal Value As String)
                m_szLocationCode = Value
            End Set

        End Property

        ''' <summary>
        ''' Returns False when the company code or location is an empty string. A Nothing argument
        ''' is not checked and passes.
        ''' </summary>
        Public Function CheckVars(ByVal szCompanyCode As String, ByVal szLocation As String) As Boolean

            Dim bOk As Boolean = True

            If szCompanyCode Is Nothing = False AndAlso szCompanyCode.Length = 0 Then

                ' A message is recorded only when LastException is empty. An earlier error is
                ' kept, and when both codes are empty only the company message is stored.
                If Me.LastException.Length = 0 Then m_szLastException = "No Company Code Setup"
                bOk = False

            End If

            If szLocation Is Nothing = False AndAlso szLocation.Length = 0 Then
                If Me.LastException.Length = 0 Then m_szLastException = "No Location Code Setup"
                bOk = False
            End If

            Return bOk

        End Function

        ''' <summary>
        ''' Returns the host part of a URL: everything between "//" and the next "/", with any port
        ''' included. It returns String.Empty when szUrl is Nothing, has eight or fewer characters,
        ''' or contains no "//".
        ''' </summary>
        Public Function DomainFromURL(ByVal szUrl As String) As String

            Dim iCount As Integer,
                szDomain As String = String.Empty

            If szUrl Is Nothing = False AndAlso szUrl.Length > 8 Then

                Dim szTemp As String = String.Empty

                iCount = szUrl.IndexOf("//")

                If iCount <> -1 Then

                    szTemp = Mid(szUrl, iCount + 3)
                    iCount = szTemp.IndexOf("/")

                    If iCount <> -1 Then

                        ' Continuing the example, the "/" is at zero-based index 8. Mid(1, 8)
                        ' returns "srv:8080".
                        szDomain = Mid(szTemp, 1, iCount)

                    Else

                        ' When there is no path after the host, the whole remainder is the domain.
                        szDomain = szTemp

                    End If
                End If
            End If

            Return szDomain

        End Function

        Public Property CompanyCode() As String
            Get
                If m_szCompanyCode Is Nothing Then
                    Return String.Empty
                Else
                    Return m_szCompanyCode
                End If
            End Get

            Set(ByVal Value As String)
                m_szCompanyCode = Value
            End Set

        End Property
        Private m_szComputerID As String
        Public Property AppPath() As String
            Get
                If m_szAppPath Is Nothing Then

                    Return String.Empty

                Else

                    Return m_szAppPath

                End If
            End Get

            Set(ByVal Value As String)
                m_szAppPath = Value
            End Set

        End Property

        Public Property ComputerID() As String
            Get
                If m_szComputerID Is Nothing Then

                    Return String.Empty

                Else

                    Return m_szComputerID

                End If
            End Get

            Set(ByVal Value As String)
                m_szComputerID = Value
            End Set

        End Property


        Public ReadOnly Property ResolveException() As Boolean

            Get
                Return m_bResolveException
            End Get

        End Property

        Public ReadOnly Property TLSError() As Boolean

            Get
                Return m_bTLSError
            End Get

        End Property

        Public ReadOnly Property SSLError() As Boolean

            Get
                Return m_bSSLError
            End Get

        End Property

        ''' <summary>
        ''' HandleException, CheckVars and Encrypt write this value. The getter turns Nothing into
        ''' String.Empty, so CheckVars can test its length.
        ''' </summary>
        Public Property LastException() As String
            Get
                If m_szLastException Is Nothing Then

                    Return String.Empty

                Else

                    Return m_szLastException

                End If
            End Get

            Set(ByVal Value As String)
                m_szLastException = Value
            End Set

        End Property

        Public Property TimeOutException() As Boolean

            Get
                Return m_bTimeoutExcepton
            End Get

            Set(value As Boolean)
                m_bTimeoutExcepton = value
            End Set

        End Property

        ''' <summary>
        ''' A stored value of zero or less falls back to 10. The setter stores any value, but the
        ''' getter never returns less than 1.
        ''' </summary>
        Public Property WebServiceTimeout() As Integer

            Get

                If m_iTimeOutSeconds > 0 Then

                    Return m_iTimeOutSeconds

                Else

                    Return 10

                End If
            End Get
            Set(ByVal value As Integer)

                m_iTimeOutSeconds = value

            End Set

        End Property


        Private m_iTerminalNo As Integer

        Public Property TerminalNo As Integer

            Get

                Return m_iTerminalNo

            End Get
            Set(value As Integer)
                m_iTerminalNo = value
            End Set
        End Property

        Public Property ConnectionClosedException As Boolean

            Get
                Return m_bConnectionClosedExcepton
            End Get

            Set(value As Boolean)
                m_bConnectionClosedExcepton = value
            End Set

        End Property

        Public Property DNSError As Boolean

            Get
                Return m_bDNSError
            End Get
            Set(value As Boolean)
                m_bDNSError = value
            End Set

        End Property

        Public Property MethodNotFoundException As Boolean

            Get
                Return m_bMethodNotFoundException
            End Get

            Set(value As Boolean)
                m_bMethodNotFoundException = value
            End Set

        End Property

        Public Property ConnectException As Boolean

            Get
                Return m_bConnectException
            End Get

            Set(ByVal value As Boolean)
                m_bConnectException = value
            End Set

        End Property

        Public Property ExceptionOccured As Boolean

            Get
                Return m_bExceptionOccured
            End Get

            Set(ByVal value As Boolean)
                m_bExceptionOccured = value
            End Set

        End Property

        Public Property DisableKeepAliveOnWebServices As Boolean
            Get
                Return m_bDisableKeepAliveService
            End Get
            Set(value As Boolean)
                m_bDisableKeepAliveService = value
            End Set
        End Property

        Public Property SendChunked As Boolean
            Get
                Return m_bSendChunked
            End Get
            Set(value As Boolean)

                m_bSendChunked = value

            End Set
        End Property

        Public Property KeepAliveException As Boolean
            Get
                Return m_bKeepAliveException
            End Get
            Set(value As Boolean)

                m_bKeepAliveException = value

            End Set
        End Property

        Public Property VersionString As String

            Get

                Return m_szVersionString

            End Get

            Set(value As String)

                m_szVersionString = value

            End Set
        End Property


        ''' <summary>
        ''' The cProxy.cGetProxyResult value is only stored and returned here. This class does not
        ''' read it anywhere.
        ''' </summary>
        Private m_objProxy As cProxy.cGetProxyResult

        Public Property Proxy As cProxy.cGetProxyResult

            Get

                Return m_objProxy

            End Get
            Set(value As cProxy.cGetProxyResult)

                m_objProxy = value

            End Set
        End Property
#End Region

#Region "Variables"
        ''' <summary>
        ''' The string fields start as empty strings and every flag starts as False. ClearExceptions
        ''' sets the exception flags back to these starting values.
        ''' </summary>
        Private m_szAppPath As String = String.Empty,
                m_szURL As String = String.Empty,
                m_bExceptionOccured As Boolean = False,
                m_bMethodNotFoundException As Boolean = False,
                m_bConnectException As Boolean = False,
                m_bResolveException As Boolean = False,
                m_bDNSError As Boolean = False,
                m_bTimeoutExcepton As Boolean = False,
                m_bConnectionClosedExcepton As Boolean = False,
                m_bSSLError As Boolean = False,
                m_bTLSError As Boolean = False,
                m_bKeepAliveException As Boolean = False,
                m_szLastException As String = String.Empty,
                m_szLocationCode As String = "",
                m_szCompanyCode As String = "",
                m_szUserName As String = "",
                m_szPassword As String = "",
                m_szVersionString As String = String.Empty
#End Region

#Region "Subs"
        ''' <summary>
        ''' Resets every flag that HandleException can set, and clears LastException.
        ''' HandleException only ever sets flags to True, so this must be called between requests.
        ''' Otherwise old flags carry over to the next result.
        ''' </summary>
        Public Sub ClearExceptions()

            m_bKeepAliveException = False
            m_bConnectException = False
            m_bResolveException = False
            m_bExceptionOccured = False
            m_szLastException = String.Empty
            m_bMethodNotFoundException = False
            m_bTimeoutExcepton = False
            m_bConnectionClosedExcepton = False
            m_bDNSError = False
            m_bSSLError = False
            m_bTLSError = False

        End Sub

        ''' <summary>
        ''' Records ex.Message in LastException and sets ExceptionOccured. It then sets category
        ''' flags by searching the lower-cased message for known phrases. Several flags can be
        ''' raised by one message. A Nothing exception changes nothing.
        ''' </summary>
        Public Sub HandleException(ByVal ex As System.Exception, ByVal iLineNo As Integer)

            If ex Is Nothing = False Then

                LastException = ex.Message
                m_bExceptionOccured = True
                Dim szMessage As String = ex.Message

                Try

                    ' Line breaks are removed before matching. The message stored in LastException
                    ' is not changed by this.
                    szMessage = szMessage.Replace(Chr(13) + Chr(10), "")

                Catch exception As Exception

                End Try

                'check if error is connection issue
                If szMessage.ToLower.IndexOf("unable to connect") <> -1 Then

                    m_bConnectException = True

                End If

                ' A name-resolution failure raises three flags together: DNSError,
                ' ResolveException and ConnectException.
                If szMessage.ToLower.IndexOf("the remote name could not be resolved") <> -1 Then

                    m_bDNSError = True
                    m_bResolveException = True
                    m_bConnectException = True

                End If

                'check if we need to switch back to old method of object references
                If szMessage.ToLower.IndexOf("server did not recognize the value of") <> -1 Then

                    m_bMethodNotFoundException = True

                End If

                If szMessage.ToLower.IndexOf("the operation has timed out") <> -1 Then

                    m_bTimeoutExcepton = True

                End If

                If szMessage.ToLower.IndexOf("a connection that was expected to be kept alive was closed by the server") <> -1 Then

                    m_bKeepAliveException = True

                End If

                ' A message containing this phrase also contains "the underlying connection was
                ' closed". It therefore sets both TLSError and ConnectionClosedException.
                If szMessage.ToLower.IndexOf("the underlying connection was closed: an unexpected error occurred on a send") <> -1 Then

                    m_bTLSError = True

                End If

                If szMessage.ToLower.IndexOf("the underlying connection was closed") <> -1 Then

                    m_bConnectionClosedExcepton = True

                End If

                If szMessage.ToLower.IndexOf("establish trust relationship for the ssl/tls") <> -1 Then

                    m_bSSLError = True

                End If

                If szMessage.ToLower.IndexOf("an error message cannot be displayed because an optional resource assembly") <> -1 Then

                    m_bConnectException = True

                End If

                'if not a connection failure then get the actual HTTP response
                If m_bConnectException = False Then

                    ' When the failure was not a connection failure, the message may carry an HTML
                    ' error page. If a <P> element is found, its text replaces LastException. If
                    ' none is found, the full message stays. ConnectException may still be True
                    ' from an earlier call that was never cleared, and in that case this step is
                    ' skipped.
                    Dim szActualError As String = Me.getHTTPElement("P", Me.LastException, False)

                    If szActualError.Length > 0 Then

                        Me.LastException = szActualError

                    End If

                End If

            End If

        End Sub

        ''' <summary>
        ''' Returns the text contained within a HTML element defined by szElement - Sub used to get responses from web service errors
        ''' </summary>
        Private Function getHTTPElement(ByVal szElement As String, ByVal szHTTP As String, ByVal bReturnDefaultIfNotFound As Boolean) As String

            ' Returns String.Empty when nothing is found, unless bReturnDefaultIfNotFound is set.
            ' In that case the whole input is returned.
            Dim szElementData As String = String.Empty

            If szHTTP Is Nothing = False AndAlso szHTTP.Length > 0 Then

                Dim szTagStart As String = "<" + szElement + ">",
                    szTagEnd As String = "</" + szElement + ">",
                    iTagStart As Integer, iTagEnd As Integer, iCount As Integer,
                    szTemp As String

                ' The tag is first searched exactly as given, then in lower case. An opening tag
                ' that has attributes, such as <p class=x>, matches neither search and falls to
                ' the Else branch.
                iTagStart = szHTTP.IndexOf(szTagStart)
                If iTagStart = -1 Then

                    iTagStart = szHTTP.IndexOf(szTagStart.ToLower())

                End If

                ' Cutting the text right after the opening tag means the end tag is searched only
                ' in the text that follows it. For "<html><P>Bad</P>", the tag is at index 6, Mid
                ' starts at position 10, and the remainder is "Bad</P>".
                If iTagStart > -1 Then

                    'trim the front of the html so that the search is not hampered by embedded tags
                    szTemp = Mid(szHTTP, iTagstart + szTagStart.Length + 1)
                    iTagEnd = szTemp.IndexOf(szTagEnd)
                    If iTagEnd = -1 Then

                        iTagEnd = szTemp.IndexOf(szTagEnd.ToLower())

                    End If

                    If iTagEnd > -1 Then

                        ' The end-tag index is zero-based and equals the length of the text before
                        ' it. Mid(szTemp, 1, 3) therefore returns "Bad".
                        szElementData = Mid(szTemp, 1, iTagEnd)

                    End If

                Else
                    ' With no plain opening tag, the method searches only for the end tag exactly
                    ' as given. It then takes the text between it and the nearest earlier ">".
                    iTagEnd = szHTTP.IndexOf(szTagEnd)

                    If iTagEnd > -1 Then

                        Dim szTemp2 As String = Mid(szHTTP, 1, iTagEnd)

                        iTagStart = -1

                        If szTemp2.Length > 0 Then

                            'find the start of the tag element - check backwards from end tag for >
                            For i = szTemp2.Length - 1 To 0 Step -1

                                If szTemp2(i) = ">" Then

                                    ' iTagStart becomes the zero-based index just after ">". For
                                    ' "<p class=x>Oops</P>", the ">" is at index 10, so iTagStart
                                    ' is 11.
                                    iTagStart = i + 1
                                    Exit For

                                End If

                            Next

                            ' At least three characters must lie between ">" and the end tag. In
                            ' the example, 15 - 11 = 4, and Mid(szTemp2, 12) gives "Oops".
                            If iTagStart > -1 AndAlso szTemp2.Length - iTagStart > 2 Then

                                szElementData = Mid(szTemp2, iTagStart + 1)

                            End If

                        End If

                    End If

                End If

            End If

            ' HandleException passes False, so for that caller a failed search leaves the result
            ' empty.
            If bReturnDefaultIfNotFound AndAlso szElementData.Length = 0 Then

                szElementData = szHTTP

            End If

            Return szElementData

        End Function
#End Region

    End Class

End Namespace
