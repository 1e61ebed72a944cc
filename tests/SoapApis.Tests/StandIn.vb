' Starts the stand-in (stubs/SoapHost) once, in this process, on a free port of 127.0.0.1.
Public Module StandIn

    Private m_iPort As Integer
    Private ReadOnly m_objLock As New Object

    ''' <summary>
    ''' Only the first call starts the host; the lock makes concurrent tests wait until m_iPort is
    ''' set.
    ''' </summary>
    Public Function Url(szPath As String) As String
        SyncLock m_objLock
            If m_iPort = 0 Then
                ' Binding a listener to port 0 lets the OS pick a free loopback port, which is
                ' read and released before the host starts on it.
                Dim objProbe As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
                objProbe.Start()
                Dim iPort As Integer = CType(objProbe.LocalEndpoint, System.Net.IPEndPoint).Port
                objProbe.Stop()
                Global.SoapHost.SoapHost.Start(iPort)
                m_iPort = iPort
            End If
        End SyncLock
        Return "http://127.0.0.1:" & m_iPort & "/" & szPath
    End Function

End Module
