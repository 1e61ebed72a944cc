' Builds a System.Net.WebProxy from proxy settings and returns it in a result object, together
' with transport flags meant for the web service clients. GetProxy and InitProxy follow the same
' path. They return with no proxy when global settings are ignored or the address is too short.
' Otherwise they create the proxy from a URI when Basic auth is chosen, or from a host and port.
' They then attach credentials and the bypass-local flag. InitProxy also copies the keep-alive,
' chunking, 100-continue and ignore flags into the result, which GetProxy leaves at False. Errors
' while building the proxy come back as a result whose m_objProxy is Nothing rather than as an
' exception.
Namespace SoapApis
    Public Class cProxy

        ''' <summary>
        ''' Neither builder sets m_bOK to False or fills m_szError, so callers can tell that no
        ''' proxy was built only because m_objProxy is Nothing.
        ''' </summary>
        Public Class cGetProxyResult

            Public m_bOK As Boolean
            Public m_szError As String = String.Empty
            Public m_objProxy As System.Net.WebProxy
            ''' <summary>
            ''' These flags are only carried for the caller to apply. Nothing in this class acts on
            ''' them.
            ''' </summary>
            Public m_bDisableKeepAliveOnWebServices As Boolean
            Public m_bSendDataInChunksOnWebServices As Boolean
            Public m_bIgnore100Continue As Boolean

            Public m_bIgnoreGlobalProxySettings As Boolean

        End Class

        ''' <summary>
        ''' Does not fill the keep-alive, chunking, 100-continue or ignore fields of the result, so
        ''' they stay False.
        ''' </summary>
        Public Shared Function GetProxy(bProxyByPassOnLocal As Boolean,
                                        bProxyUseDefaultCredentials As Boolean,
                                        bIgnoreGlobalProxySettings As Boolean,
                                        bProxyUseBasicAuth As Boolean,
                                        szAddress As String,
                                        iPortNo As Integer,
                                        szUserName As String,
                                        szPassword As String,
                                        szDomain As String) As cGetProxyResult
            Dim objResult As New cGetProxyResult
            objResult.m_bOK = True
            objResult.m_szError = String.Empty
            objResult.m_objProxy = Nothing

            If bIgnoreGlobalProxySettings Then
                Return objResult
            End If

            ' An address of fewer than five characters, including an empty one, counts as no proxy
            ' configured.
            If szAddress.Length < 5 Then
                Return objResult
            End If

            Dim uri As System.Uri = Nothing
            Try

                If bProxyUseBasicAuth Then
                    Dim sUrl As String
                    If iPortNo > 0 Then
                        sUrl = szAddress & ":" & iPortNo
                    Else
                        sUrl = szAddress
                    End If
                    ' An address that is not a valid absolute URI is ignored here. m_objProxy then
                    ' stays Nothing and no credentials are attached.
                    Try

                        uri = New Uri(sUrl)
                        objResult.m_objProxy = New System.Net.WebProxy(uri)
                    Catch ex As Exception

                    End Try
                Else
                    ' Host-and-port form. uri stays Nothing, which selects the plain credential
                    ' branch below.
                    objResult.m_objProxy = New System.Net.WebProxy(szAddress, iPortNo)
                End If

                If objResult.m_objProxy IsNot Nothing Then
                    If szUserName.Length > 0 Or szPassword.Length > 0 Then
                        ' With a URI, the credential is registered only for the Basic scheme at
                        ' the proxy address, and the domain is set only when one is given.
                        If uri IsNot Nothing Then
                            Dim cache As New System.Net.CredentialCache()
                            Dim credential As New System.Net.NetworkCredential(szUserName, szPassword)
                            If (szDomain.Length > 0) Then
                                credential.Domain = szDomain
                            End If
                            cache.Add(uri, "Basic", credential)

                            objResult.m_objProxy.Credentials = cache
                        Else
                            ' Without a URI, one credential serves any scheme the proxy asks for,
                            ' and the domain is copied even when empty.
                            Dim credential As New System.Net.NetworkCredential()
                            credential.UserName = szUserName
                            credential.Password = szPassword
                            credential.Domain = szDomain
                            objResult.m_objProxy.Credentials = credential
                        End If
                    Else
                        ' Default credentials are used only when both the user name and the
                        ' password are empty.
                        objResult.m_objProxy.UseDefaultCredentials = bProxyUseDefaultCredentials
                    End If
                    objResult.m_objProxy.BypassProxyOnLocal = bProxyByPassOnLocal
                End If

            Catch ex As Exception
                ' Any error while configuring the proxy still returns the result, just without a
                ' proxy.
                objResult.m_objProxy = Nothing
            End Try
            Return objResult

        End Function

        Public Shared Function InitProxy(bIgnoreGlobalProxySettings As Boolean,
                                         szAddress As String,
                                         iPortNo As Integer,
                                         szUser As String,
                                         szPass As String,
                                         szDomain As String,
                                         bProxyUseBasicAuth As Boolean,
                                         bBypassProxyOnLocal As Boolean,
                                         bUseDefaultCredentials As Boolean,
                                         bIgnore100Continue As Boolean,
                                         bDisableKeepAliveOnWebServices As Boolean,
                                         bSendDataInChunksOnWebServices As Boolean) As cGetProxyResult

            ' The flags are stored before the early returns, so the caller receives them even when
            ' no proxy is built.
            Dim objResult As New cGetProxyResult
            objResult.m_bOK = True
            objResult.m_szError = String.Empty
            objResult.m_objProxy = Nothing
            objResult.m_bIgnore100Continue = bIgnore100Continue
            objResult.m_bDisableKeepAliveOnWebServices = bDisableKeepAliveOnWebServices
            objResult.m_bSendDataInChunksOnWebServices = bSendDataInChunksOnWebServices

            objResult.m_bIgnoreGlobalProxySettings = bIgnoreGlobalProxySettings

            If bIgnoreGlobalProxySettings Then
                Return objResult
            End If

            If szAddress.Length < 5 Then
                Return objResult
            End If

            Dim uri As System.Uri = Nothing
            Try

                If bProxyUseBasicAuth Then
                    Dim sUrl As String
                    If iPortNo > 0 Then
                        sUrl = szAddress & ":" & iPortNo
                    Else
                        sUrl = szAddress
                    End If
                    Try

                        uri = New Uri(sUrl)
                        objResult.m_objProxy = New System.Net.WebProxy(uri)
                    Catch ex As Exception

                    End Try
                Else
                    ' Takes the host and port directly. Without a URI, the credentials below are
                    ' not limited to Basic.
                    objResult.m_objProxy = New System.Net.WebProxy(szAddress, iPortNo)
                End If

                If objResult.m_objProxy IsNot Nothing Then
                    If szUser.Length > 0 Or szPass.Length > 0 Then
                        If uri IsNot Nothing Then
                            Dim cache As New System.Net.CredentialCache()
                            Dim credential As New System.Net.NetworkCredential(szUser, szPass)
                            If (szDomain.Length > 0) Then
                                credential.Domain = szDomain
                            End If
                            cache.Add(uri, "Basic", credential)

                            objResult.m_objProxy.Credentials = cache
                        Else
                            Dim credential As New System.Net.NetworkCredential()
                            credential.UserName = szUser
                            credential.Password = szPass
                            credential.Domain = szDomain
                            objResult.m_objProxy.Credentials = credential
                        End If
                    Else
                        ' Applies only when no user name or password was supplied.
                        objResult.m_objProxy.UseDefaultCredentials = bUseDefaultCredentials
                    End If
                    objResult.m_objProxy.BypassProxyOnLocal = bBypassProxyOnLocal
                End If

            Catch ex As Exception
                objResult.m_objProxy = Nothing
            End Try
            Return objResult

        End Function


    End Class

End Namespace
