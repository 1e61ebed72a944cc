' Answers every request on a free port of 127.0.0.1 with one fixed text/xml body, for replies the
' stand-in never gives, and keeps the SOAPAction header of the last request.
Public Class OneReply
    Implements IDisposable

    Private ReadOnly m_objListener As New System.Net.HttpListener
    Public ReadOnly Url As String
    Public SoapAction As String

    Public Sub New(szBody As String)
        Dim objProbe As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        objProbe.Start()
        Url = "http://127.0.0.1:" & CType(objProbe.LocalEndpoint, System.Net.IPEndPoint).Port & "/"
        objProbe.Stop()
        m_objListener.Prefixes.Add(Url)
        m_objListener.Start()
        Dim arrBody() As Byte = System.Text.Encoding.UTF8.GetBytes(szBody)
        System.Threading.Tasks.Task.Run(
            Sub()
                Try
                    Do
                        Dim objContext As System.Net.HttpListenerContext = m_objListener.GetContext()
                        SoapAction = objContext.Request.Headers("SOAPAction")
                        objContext.Response.ContentType = "text/xml; charset=utf-8"
                        objContext.Response.OutputStream.Write(arrBody, 0, arrBody.Length)
                        objContext.Response.Close()
                    Loop
                Catch ex As Exception
                    ' The listener was closed.
                End Try
            End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_objListener.Close()
    End Sub

End Class
