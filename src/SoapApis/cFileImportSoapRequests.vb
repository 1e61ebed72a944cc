' Wraps a file-import web service client so callers can configure it and call it through one
' object. The nested cFileImportService subclass hooks request creation. Each HttpWebRequest it
' builds picks up the keep-alive, chunking and Basic authorization values held in its fields. The
' ServicePoint for the target is given the configured connection limit and kept for
' KillConnections. The outer class creates one such client in its constructor, exposes its
' settings through properties that fall back to defaults once the client is disposed, and forwards
' each service call straight to it. Settings are read only when a request is built, so they must
' be set before the call they are meant to affect.
Namespace SoapApis

    Public Class cFileImportSoapRequests

        ''' <summary>
        ''' Subclass of the service client that applies its own per-request settings. Its fields are
        ''' the single source for those settings, and GetWebRequest reads them afresh for every
        ''' call, so a change affects the next request only.
        ''' </summary>
        Public Class cFileImportService
            Inherits EposFileImportService.FileImportService

            ''' <summary>
            ''' Copied onto each HttpWebRequest's KeepAlive. It starts as True in New, so
            ''' connections are reused unless a caller turns this off.
            ''' </summary>
            Private m_bKeepAlive As Boolean
            ''' <summary>
            ''' Target connection limit for the ServicePoint of the service host. A value of 0 or
            ''' less makes GetWebRequest leave the ServicePoint's own limit untouched.
            ''' </summary>
            Private m_iConnectionLimit As Integer
            ''' <summary>
            ''' Copied onto each HttpWebRequest's SendChunked. It is False until set, because New
            ''' does not assign it.
            ''' </summary>
            Private m_bSendChunked As Boolean
            ''' <summary>
            ''' Already-encoded credential text placed after "Basic " in the Authorization header.
            ''' New sets it to String.Empty, which means no header is added.
            ''' </summary>
            Private m_szAuthHeader As String
            ''' <summary>
            ''' ServicePoint of the most recent HTTP request built here. It is Nothing until the
            ''' first request, and KillConnections works only on this one.
            ''' </summary>
            Private m_objSerivePoint As System.Net.ServicePoint
            Private m_objRequest As System.Net.HttpWebRequest

            ''' <summary>
            ''' Lets the base class build the request, then adjusts it before it is sent. Only
            ''' HttpWebRequest instances get the settings. Any other request type, or Nothing, goes
            ''' back to the caller unchanged, and the stored ServicePoint is not updated.
            ''' </summary>
            Protected Overrides Function GetWebRequest(uri As System.Uri) As System.Net.WebRequest
                Dim objReturn As System.Net.WebRequest = MyBase.GetWebRequest(uri)

                If objReturn IsNot Nothing AndAlso TypeOf (objReturn) Is System.Net.HttpWebRequest Then
                    ' KeepAlive and SendChunked are overwritten on every request, so the base
                    ' class's own values for these never reach the wire.
                    CType(objReturn, System.Net.HttpWebRequest).KeepAlive = m_bKeepAlive
                    CType(objReturn, System.Net.HttpWebRequest).SendChunked = m_bSendChunked

                    ' An empty value means no Authorization header is sent. The value goes out as
                    ' it stands after "Basic ", so it must already be the Base64 form of
                    ' user:password. Nothing is treated the same as an empty value.
                    If Not String.IsNullOrEmpty(m_szAuthHeader) Then
                        ' A failure to add the header is swallowed. The request then still goes
                        ' out, just without an Authorization header, and the caller sees no error
                        ' at this point.
                        Try
                            CType(objReturn, System.Net.HttpWebRequest).Headers.Add("Authorization", "Basic " & m_szAuthHeader)
                        Catch ex As Exception
                            'Error with auth header
                        End Try
                    End If

                    ' A ServicePoint is shared by all requests to the same scheme and host in the
                    ' process. Changing its limit here therefore also affects other clients that
                    ' talk to that host.
                    m_objSerivePoint = CType(objReturn, System.Net.HttpWebRequest).ServicePoint
                    ' The limit is only pushed when a positive value is configured and a
                    ' ServicePoint exists. A ConnectionLimit of 0 keeps whatever limit the
                    ' ServicePoint already has.
                    If ConnectionLimit > 0 AndAlso m_objSerivePoint IsNot Nothing Then
                        'Set to apropriate Connection Limit
                        If m_objSerivePoint.ConnectionLimit <> ConnectionLimit Then m_objSerivePoint.ConnectionLimit = ConnectionLimit

                        ' The check is for exact equality with the configured limit. With the
                        ' default of 6 it triggers only when CurrentConnections is exactly 6, and
                        ' the thread then just yields its time slice before carrying on.
                        If m_objSerivePoint.CurrentConnections = ConnectionLimit Then
                            'Need to make room because service point limit already reached.
                            System.Threading.Thread.Sleep(0)
                        End If
                    End If
                    m_objRequest = CType(objReturn, System.Net.HttpWebRequest)
                End If

                ' The same object the base class created is returned, now adjusted, so the base
                ' class sends exactly what was configured above.
                Return objReturn
            End Function

            ''' <summary>
            ''' Hands back the base response unchanged. No status, header or error handling is added
            ''' at this level.
            ''' </summary>
            Protected Overrides Function GetWebResponse(request As System.Net.WebRequest) As System.Net.WebResponse
                Return MyBase.GetWebResponse(request)
            End Function

            ''' <summary>
            ''' Shortens how long idle connections on the remembered ServicePoint may stay open. It
            ''' does nothing before the first request, or when that ServicePoint reports no current
            ''' connections.
            ''' </summary>
            Public Sub KillConnections()
                If m_objSerivePoint IsNot Nothing AndAlso m_objSerivePoint.CurrentConnections > 0 Then
                    ' MaxIdleTime is in milliseconds, so an idle connection is closed after about
                    ' a tenth of a second. Connections in use are not cut. The setting stays on
                    ' the shared ServicePoint for later requests to that host too.
                    m_objSerivePoint.MaxIdleTime = 100
                End If
            End Sub

            ''' <summary>
            ''' Adds no cleanup of its own. The remembered ServicePoint and request are not released
            ''' here.
            ''' </summary>
            Protected Overrides Sub Dispose(disposing As Boolean)
                MyBase.Dispose(disposing)
            End Sub

            ''' <summary>
            ''' Read by GetWebRequest for each new request. Changing it does not affect a request
            ''' already built.
            ''' </summary>
            Public Property KeepAliveService() As Boolean
                Get
                    Return m_bKeepAlive
                End Get
                Set(value As Boolean)
                    m_bKeepAlive = value
                End Set
            End Property

            ''' <summary>
            ''' Read twice per request in GetWebRequest, once for the guard and once for the
            ''' equality check. Values of 0 or below turn off all ServicePoint changes.
            ''' </summary>
            Public Property ConnectionLimit() As Integer
                Get
                    Return m_iConnectionLimit
                End Get
                Set(value As Integer)
                    m_iConnectionLimit = value
                End Set
            End Property

            ''' <summary>
            ''' Applied to the next request built. When it is True, the request body is sent with
            ''' chunked transfer encoding instead of a fixed length.
            ''' </summary>
            Public Property SendChunked() As Boolean
                Get
                    Return m_bSendChunked
                End Get
                Set(value As Boolean)
                    m_bSendChunked = value
                End Set
            End Property

            ''' <summary>
            ''' Must hold the encoded credential only, without the "Basic " prefix, because
            ''' GetWebRequest adds that prefix itself.
            ''' </summary>
            Public Property AuthHeader() As String
                Get
                    Return m_szAuthHeader
                End Get
                Set(value As String)
                    m_szAuthHeader = value
                End Set
            End Property

            ''' <summary>
            ''' Sets the defaults used until callers change them: limit 6, no authorization header,
            ''' keep-alive on. SendChunked stays at the Boolean default of False.
            ''' </summary>
            Public Sub New()
                m_iConnectionLimit = 6 'Default to 6 Used by browsers but .Net was 2
                m_szAuthHeader = String.Empty
                m_bKeepAlive = True
            End Sub

        End Class

        ''' <summary>
        ''' The single client every property and call goes through. It is set in New and becomes
        ''' Nothing only in Dispose.
        ''' </summary>
        Private m_objService As cFileImportService = Nothing

        ''' <summary>
        ''' Creates the client at once, so all properties and service calls work straight after
        ''' construction with the defaults from cFileImportService.New.
        ''' </summary>
        Public Sub New()
            m_objService = New cFileImportService()
        End Sub

        ''' <summary>
        ''' Returns String.Empty and ignores writes once Dispose has run. A setter failure from the
        ''' client is not caught here.
        ''' </summary>
        Public Property Url() As String
            Get
                If m_objService IsNot Nothing Then
                    Return (m_objService.Url)
                End If

                Return (String.Empty)
            End Get
            Set(value As String)
                If m_objService IsNot Nothing Then
                    m_objService.Url = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Exceptions from the client's Abort are discarded, so this call does not pass errors on
        ''' to its caller. After Dispose it does nothing.
        ''' </summary>
        Public Sub Abort()
            If m_objService IsNot Nothing Then

                Try
                    m_objService.Abort()
                Catch ex As Exception
                    'Skip the error, but at least try and end this connection
                End Try

            End If
        End Sub

        ''' <summary>
        ''' Passes through to the client, so the same limits apply: nothing happens before the first
        ''' request or after Dispose.
        ''' </summary>
        Public Sub KillConnections()
            If m_objService IsNot Nothing Then
                m_objService.KillConnections()
            End If
        End Sub

        ''' <summary>
        ''' The setter swallows any exception from the client. A rejected value therefore leaves the
        ''' previous UserAgent in place with no signal to the caller.
        ''' </summary>
        Public Property UserAgent() As String
            Get
                If m_objService IsNot Nothing Then
                    Return (m_objService.UserAgent)
                End If

                Return (String.Empty)
            End Get
            Set(value As String)
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.UserAgent = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes the client's AuthHeader field, whose value is used as the Basic
        ''' credential on the next request. Setting String.Empty or Nothing stops the header from
        ''' being sent.
        ''' </summary>
        Public Property AuthHeader() As String
            Get
                If m_objService IsNot Nothing Then
                    Return m_objService.AuthHeader()
                End If

                Return String.Empty
            End Get
            Set(value As String)
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.AuthHeader = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' The getter returns 0 after Dispose. The setter swallows exceptions, so an invalid
        ''' timeout leaves the earlier value unchanged without any error.
        ''' </summary>
        Public Property Timeout() As Integer
            Get
                If m_objService IsNot Nothing Then
                    Return (m_objService.Timeout)
                End If

                Return (0)
            End Get
            Set(value As Integer)
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.Timeout = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike UserAgent, AuthHeader, Timeout and Proxy, this setter has no Try block, though it
        ''' only assigns a field. After Dispose it returns False.
        ''' </summary>
        Public Property SendChunked() As Boolean
            Get
                If m_objService IsNot Nothing Then
                    Return (m_objService.SendChunked)
                End If

                Return (False)
            End Get
            Set(value As Boolean)
                If m_objService IsNot Nothing Then
                    m_objService.SendChunked = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' After Dispose it returns False even though the client's default was True. A caller
        ''' reading it then cannot tell "off" from "disposed".
        ''' </summary>
        Public Property KeepAliveService() As Boolean
            Get
                If m_objService IsNot Nothing Then
                    Return (m_objService.KeepAliveService)
                End If

                Return (False)
            End Get
            Set(value As Boolean)
                If m_objService IsNot Nothing Then
                    m_objService.KeepAliveService = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The getter returns Nothing after Dispose. The setter discards any exception from the
        ''' client, leaving the earlier proxy in use.
        ''' </summary>
        Public Property Proxy() As System.Net.IWebProxy
            Get
                If m_objService IsNot Nothing Then
                    Return (m_objService.Proxy)
                End If

                Return (Nothing)
            End Get
            Set(value As System.Net.IWebProxy)
                If m_objService IsNot Nothing Then
                    Try
                        m_objService.Proxy = value
                    Catch ex As Exception

                    End Try
                End If
            End Set
        End Property

        ''' <summary>
        ''' Releases the client and clears the reference. A second call does nothing, and from then
        ''' on the properties return their fallback values.
        ''' </summary>
        Public Sub Dispose()
            If m_objService IsNot Nothing Then
                m_objService.Dispose()
                m_objService = Nothing
            End If
        End Sub

        'Service Calls
        Public Function ServiceTest(szCompanyCode As String, szLocation As String, iTerminalNo As Integer, szWebUser As String, szWebPass As String) As EposFileImportService.cServiceTestResult
            ' Each service method from here on forwards its arguments unchanged and in the same
            ' order, and returns the client's result as it is. None of them checks m_objService,
            ' so they must not be called after Dispose, and any exception from the call reaches
            ' the caller.
            Return (m_objService.ServiceTest(szCompanyCode, szLocation, iTerminalNo, szWebUser, szWebPass))
        End Function

        ''' <summary>
        ''' Sends the job code and application type values as given. The returned cLoginResult is
        ''' passed back without being inspected or stored here.
        ''' </summary>
        Public Function LogonSession(szCompanyCode As String, szLocation As String, iTillNo As Integer, iLicenceNo As Integer, eJobCode As EposFileImportService.eLoginJobCodes, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cLoginResult
            Return (m_objService.LogonSession(szCompanyCode, szLocation, iTillNo, iLicenceNo, eJobCode, eAppType))
        End Function

        Public Function UnflagRepatch(szCompanyCode As String, szLocation As String, iTerminalNo As Integer, eAppType As EposFileImportService.eApplicationType, szTills As String) As EposFileImportService.cUnflagRepatch
            Return (m_objService.UnflagRepatch(szCompanyCode, szLocation, iTerminalNo, eAppType, szTills))
        End Function

        ''' <summary>
        ''' Takes a token string instead of company, location and terminal. This class neither
        ''' stores nor supplies that token, so callers must keep it between calls themselves.
        ''' </summary>
        Public Function LogOffSession(szToken As String, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cLoginResult
            Return (m_objService.LogOffSession(szToken, eAppType))
        End Function

        Public Function DeleteFile(szToken As String, szFileName As String, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cRemoveUpdateFileResult
            Return (m_objService.DeleteFile(szToken, szFileName, eAppType))
        End Function

        Public Function UpdatePosCmdStatus(szCompanyCode As String, szLocation As String, iTillNo As Integer, szFileName As String, szPosResponse As String, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cRemoveUpdateFileResult
            Return (m_objService.UpdatePosCmdStatus(szCompanyCode, szLocation, iTillNo, szFileName, szPosResponse, eAppType))
        End Function

        Public Function GetFile(szToken As String, szFileName As String, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cGetUpdateFileResult
            Return (m_objService.GetFile(szToken, szFileName, eAppType))
        End Function

        Public Function GetStockNetUserList(szCompanyCode As String, szLocation As String, iTerminalNo As Integer, szComputerID As String) As EposFileImportService.cGetStockNetUserListResult
            Return (m_objService.GetStockNetUserList(szCompanyCode, szLocation, iTerminalNo, szComputerID))
        End Function

        ''' <summary>
        ''' The byte array is passed to the client as it is. Nothing here checks its length or
        ''' matches it against szFileName or szFileExt.
        ''' </summary>
        Public Function RecieveClerkMessageFile(szCompanyCode As String, szLocation As String, iTerminalNo As Integer, szComputerID As String, szFileName As String, szFileExt As String, arrData As Byte()) As EposFileImportService.cWebServiceCallResult
            Return (m_objService.RecieveClerkMessageFile(szCompanyCode, szLocation, iTerminalNo, szComputerID, szFileName, szFileExt, arrData))
        End Function

        Public Function GetCredentials(sKey As String, sCompanyCode As String, szLocation As String, lTillNo As Long) As EposFileImportService.cGetCredentialsResult
            Return (m_objService.GetCredentials(sKey, sCompanyCode, szLocation, lTillNo))
        End Function

        ''' <summary>
        ''' Sixteen positional arguments are passed straight through. A swap between two values of
        ''' the same type, such as the Long day counts, would go unnoticed here.
        ''' </summary>
        Public Function CheckPosLinkLicence(sCompanyCode As String, szLocation As String, lTillNo As Long, szDescription As String, szIPAddress As String, lLicenceNo As Long, szPCID As String, bLicenceFileValid As Boolean, szPaycodeEntered As String, szPosLinkVersion As String, lDaysToExpire As Long, bExtraCodeEntered As Boolean, iPCSerialNoGenMethod As Integer, lRemainingDays As Long, bDotNet4Compatable As Boolean, iTLSStatus As Integer) As EposFileImportService.cCheckLicenceResult
            Return (m_objService.CheckPosLinkLicence(sCompanyCode, szLocation, lTillNo, szDescription, szIPAddress, lLicenceNo, szPCID, bLicenceFileValid, szPaycodeEntered, szPosLinkVersion, lDaysToExpire, bExtraCodeEntered, iPCSerialNoGenMethod, lRemainingDays, bDotNet4Compatable, iTLSStatus))
        End Function

        Public Function GetApplicationFile(szPath As String, szFileName As String, eAppType As EposFileImportService.eApplicationType, bBeta As Boolean, szCompanyCode As String, szLocation As String, iTerminalNo As Integer, bCompress As Boolean) As EposFileImportService.cGetApplicationFileResult
            Return (m_objService.GetApplicationFile(szPath, szFileName, eAppType, bBeta, szCompanyCode, szLocation, iTerminalNo, bCompress))
        End Function

        Public Function GetTemplates(szCompanyCode As String) As EposFileImportService.cGetTemplatesResult
            Return (m_objService.GetTemplates(szCompanyCode))
        End Function

        Public Function AddTemplate(szCompanyCode As String, objTemplate As EposFileImportService.cWebTemplate, bDelete As Boolean) As Boolean
            Return (m_objService.AddTemplate(szCompanyCode, objTemplate, bDelete))
        End Function

        Public Function GetSupportFile(szKey As String, szCompanyCode As String, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cGetWebUpdateFileResult
            Return (m_objService.GetSupportFile(szKey, szCompanyCode, eAppType))
        End Function

        Public Function GetFileFromStockNetData(szKey As String, szCompanyCode As String, szFileName As String, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cGetWebUpdateFileResult
            Return (m_objService.GetFileFromStockNetData(szKey, szCompanyCode, szFileName, eAppType))
        End Function

        Public Function GetFileFromServer(szKey As String, szPath As String, szFileName As String, eAppType As EposFileImportService.eApplicationType, bBeta As Boolean) As EposFileImportService.cGetWebUpdateFileResult
            Return (m_objService.GetFileFromServer(szKey, szPath, szFileName, eAppType, bBeta))
        End Function

        Public Function GetFileListFromServer(szKey As String, szPath As String, eAppType As EposFileImportService.eApplicationType, bBeta As Boolean) As EposFileImportService.cServerFilesResult
            Return (m_objService.GetFileListFromServer(szKey, szPath, eAppType, bBeta))
        End Function

        ''' <summary>
        ''' arrBuff, lDataLength, bIsContinueFile, lOffset and szOffsetField are sent as given. This
        ''' wrapper neither checks lDataLength against arrBuff.Length nor splits large data, so any
        ''' chunking must be done by the caller.
        ''' </summary>
        Public Function ImportPosLinkFilev2(sCompanyCode As String, sLocation As String, lTerminalNo As Long, arrBuff() As Byte, lDataLength As Long, bIsContinueFile As Boolean, lOffset As Long, szOffsetField As String, eAppType As EposFileImportService.eApplicationType, iLocationsAllowedType As Integer) As EposFileImportService.Import_Result
            Return (m_objService.ImportPosLinkFilev2(sCompanyCode, sLocation, lTerminalNo, arrBuff, lDataLength, bIsContinueFile, lOffset, szOffsetField, eAppType, iLocationsAllowedType))
        End Function

        Public Function ImportPosLinkImageFile(sCompanyCode As String, sLocation As String, lTerminalNo As Long, arrBuff() As Byte, lDataLength As Long, szPathFromCompanyPosLink As String, szFileName As String, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.Import_Result
            Return (m_objService.ImportPosLinkImageFile(sCompanyCode, sLocation, lTerminalNo, arrBuff, lDataLength, szPathFromCompanyPosLink, szFileName, eAppType))
        End Function

        ''' <summary>
        ''' Declared as a Sub, so no result comes back. Failures show up only as exceptions from the
        ''' client.
        ''' </summary>
        Public Sub RemoveBeatRequest(szCompanyCode As String, szLocation As String, lTillNo As Long, eAppType As EposFileImportService.eApplicationType)
            m_objService.RemoveBeatRequest(szCompanyCode, szLocation, lTillNo, eAppType)
        End Sub

        ''' <summary>
        ''' Also a Sub: the file bytes and the error flag and text are sent one way, and failures
        ''' surface only as exceptions.
        ''' </summary>
        Public Sub RemoteAssistanceLoaded(szKey As String, szCompanyCode As String, szLocation As String, iTerminalNo As Integer, eNumAppType As EposFileImportService.eApplicationType, arrFileBytes As Byte(), szCode As String, bError As Boolean, szError As String)
            m_objService.RemoteAssistanceLoaded(szKey, szCompanyCode, szLocation, iTerminalNo, eNumAppType, arrFileBytes, szCode, bError, szError)
        End Sub

        Public Function CheckSuspendedStatus(eNumAppType As EposFileImportService.eApplicationType, szUserName As String, szPassword As String, szCompanyCode As String, szLocation As String, iTerminalNo As Integer) As EposFileImportService.cCheckSuspendedStatusResult
            Return (m_objService.CheckSuspendedStatus(eNumAppType, szUserName, szPassword, szCompanyCode, szLocation, iTerminalNo))
        End Function

        Public Function HeartBeatv4(objBeatRec As EposFileImportService.cEcrInfo4, eNumAppType As EposFileImportService.eApplicationType, szComputerID As String, szLatestFramework As String, szOSVersion As String, eWindowsUpdStatus As EposFileImportService.enumWindowsUpdateStatus, bDotNet4Compatable As Boolean, iTLS12Status As Integer) As EposFileImportService.cHeartBeatv4Result
            Return (m_objService.HeartBeatv4(objBeatRec, eNumAppType, szComputerID, szLatestFramework, szOSVersion, eWindowsUpdStatus, bDotNet4Compatable, iTLS12Status))
        End Function

        Public Function RequestBioTemplates(sCompanyCode As String, szLocation As String, iTerminalNo As Integer, szUserName As String, szPassword As String, arrTemplateFiles() As EposFileImportService.BioTemplateFile) As EposFileImportService.RequestBioTemplatesResult
            Return (m_objService.RequestBioTemplates(sCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, arrTemplateFiles))
        End Function

        ''' <summary>
        ''' szExistingHash and bCompress are passed unchanged. Any comparison or compression happens
        ''' outside this class.
        ''' </summary>
        Public Function GetImageFileV2(sCompanyCode As String, szLocation As String, iTerminalNo As Integer, szFileName As String, szPathFromCompanyPosLink As String, eAppType As EposFileImportService.eApplicationType, bCompress As Boolean, szExistingHash As String) As EposFileImportService.cGetImageFileResult
            Return (m_objService.GetImageFileV2(sCompanyCode, szLocation, iTerminalNo, szFileName, szPathFromCompanyPosLink, eAppType, bCompress, szExistingHash))
        End Function

        Public Function GetLicenceFilev2(lLicenceNo As Long, szPCID As String, iTillNo As Integer, szTillDesc As String, szIPAddress As String, szPosLinkVersion As String) As EposFileImportService.cLicenceFileResult
            Return (m_objService.GetLicenceFilev2(lLicenceNo, szPCID, iTillNo, szTillDesc, szIPAddress, szPosLinkVersion))
        End Function

        Public Function GetLicenceNumber(sCompanyCode As String, szLocation As String, lTillNo As Long, szDescription As String, szIPAddress As String, szPCID As String, szPosVersion As String, iGenMethod As Integer) As EposFileImportService.cCheckLicenceResult
            Return (m_objService.GetLicenceNumber(sCompanyCode, szLocation, lTillNo, szDescription, szIPAddress, szPCID, szPosVersion, iGenMethod))
        End Function

        Public Function LocationUpdateToVersion(szCompanyCode As String, szLocation As String) As EposFileImportService.cPosLinkReleaseResult
            Return (m_objService.LocationUpdateToVersion(szCompanyCode, szLocation))
        End Function

        ''' <summary>
        ''' Returns the client's array of release results as it is. This wrapper does not turn
        ''' Nothing into an empty array.
        ''' </summary>
        Public Function GetPosLinkReleases(bBeta As Boolean) As EposFileImportService.cPosLinkReleaseResult()
            Return (m_objService.GetPosLinkReleases(bBeta))
        End Function

        Public Function PosLinkVersionValidv3(szCompanyCode As String, szLocation As String, iTerminalNo As Integer, szCurrentVersion As String, szVersion As String, eAppType As EposFileImportService.eApplicationType, bBeta As Boolean) As EposFileImportService.eNumPosLinkVersionValid
            Return (m_objService.PosLinkVersionValidv3(szCompanyCode, szLocation, iTerminalNo, szCurrentVersion, szVersion, eAppType, bBeta))
        End Function

        Public Function GetUpdateFileV2(sCompanyCode As String, szLocation As String, lTillNo As Long, szUpdateFile As String, szFolder As String, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cGetUpdateFileResult
            Return (m_objService.GetUpdateFileV2(sCompanyCode, szLocation, lTillNo, szUpdateFile, szFolder, eAppType))
        End Function

        Public Function SetPosLinkImageFileUpdated(sCompanyCode As String, szLocation As String, lTerminalNo As Long, szUserName As String, szPassword As String, objFileInfo As EposFileImportService.cImageFileList, eAppType As EposFileImportService.eApplicationType) As Boolean
            Return (m_objService.SetPosLinkImageFileUpdated(sCompanyCode, szLocation, lTerminalNo, szUserName, szPassword, objFileInfo, eAppType))
        End Function

        Public Function GetPosLinkImageFile(sCompanyCode As String, szLocation As String, lTerminalNo As Long, szUserName As String, szPassword As String, objFileInfo As EposFileImportService.cImageFileList, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cGetUpdateFileResult
            Return (m_objService.GetPosLinkImageFile(sCompanyCode, szLocation, lTerminalNo, szUserName, szPassword, objFileInfo, eAppType))
        End Function

        Public Function RemoveUpdateFileV2(sCompanyCode As String, szLocation As String, lTillNo As Long, szUpdateFile As String, szFolder As String, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cRemoveUpdateFileResult
            Return (m_objService.RemoveUpdateFileV2(sCompanyCode, szLocation, lTillNo, szUpdateFile, szFolder, eAppType))
        End Function

        Public Function GetCategory(sCompanyCode As String, sLocation As String, lCategory As Long) As EposFileImportService.CategoryReturnStruct
            Return (m_objService.GetCategory(sCompanyCode, sLocation, lCategory))
        End Function

        ''' <summary>
        ''' lAfterID and lGetCount are passed unchanged. Any paging across several calls has to be
        ''' driven by the caller.
        ''' </summary>
        Public Function GetStockItems(sCompanyCode As String, sLocation As String, lAfterID As Long, lGetCount As Long, bInUseOnly As Boolean, lCategory As Long, lLevelNum As Long) As EposFileImportService.ProductReturnStruct
            Return (m_objService.GetStockItems(sCompanyCode, sLocation, lAfterID, lGetCount, bInUseOnly, lCategory, lLevelNum))
        End Function

        ''' <summary>
        ''' iLastID is declared as Long despite its prefix and reaches the client as a Long. The
        ''' table, filter and encoding strings are passed unchanged.
        ''' </summary>
        Public Function GetProgram(szCompanyCode As String, szLocation As String, iTerminalNo As Integer, szUserName As String, szPassword As String, szTable As String, szWhere As String, iRecordLimit As Integer, iLastID As Long, eAppType As EposFileImportService.eApplicationType, szEncoding As String) As EposFileImportService.cGetProgramResult
            Return (m_objService.GetProgram(szCompanyCode, szLocation, iTerminalNo, szUserName, szPassword, szTable, szWhere, iRecordLimit, iLastID, eAppType, szEncoding))
        End Function

        Public Function CheckForImageUpdates(sCompanyCode As String, szUserName As String, szPassword As String, sLocation As String, lTerminalNo As Long, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cCheckForImagesUpdatesResult
            Return (m_objService.CheckForImageUpdates(sCompanyCode, szUserName, szPassword, sLocation, lTerminalNo, eAppType))
        End Function

        ''' <summary>
        ''' The method, URL, headers and body to post are only arguments to the SOAP call. This
        ''' class makes no HTTP request of its own for them.
        ''' </summary>
        Public Function ProxyRequest(szCompanyCode As String, szMethod As String, szURL As String, arrHeaders() As EposFileImportService.cHeaderInfo, szDataToPost As String, szContextType As String, szAccept As String) As EposFileImportService.cProxyRequestResult
            Return (m_objService.ProxyRequest(szCompanyCode, szMethod, szURL, arrHeaders, szDataToPost, szContextType, szAccept))
        End Function

        ''' <summary>
        ''' Last of the forwarding calls. Like the others it relies on m_objService still being set.
        ''' </summary>
        Public Function CheckForUpdates(sCompanyCode As String, szUserName As String, szPassword As String, sLocation As String, lTerminalNo As Long, eAppType As EposFileImportService.eApplicationType) As EposFileImportService.cCheckForUpdatesResult
            Return (m_objService.CheckForUpdates(sCompanyCode, szUserName, szPassword, sLocation, lTerminalNo, eAppType))
        End Function


    End Class

End Namespace
