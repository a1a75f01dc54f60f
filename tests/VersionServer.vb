''' <summary>
''' Stands in for the vendor's web site in the update checks: answers every request with the
''' version text last given to Serve. The program's requests reach it through http_proxy, with
''' their URLs unchanged; one server serves the whole run.
''' </summary>
Friend Module VersionServer
    Private answer As String
    Private listener As Net.Sockets.TcpListener

    Public Sub Serve(ByVal version As String)
        answer = version
        If listener IsNot Nothing Then Return
        listener = New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim proxy As String = "http://127.0.0.1:" & CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        Environment.SetEnvironmentVariable("http_proxy", proxy)
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy(proxy)
        Dim server As New Threading.Thread(Sub()
                                               While True
                                                   Using client As Net.Sockets.TcpClient = listener.AcceptTcpClient()
                                                       Dim stream As Net.Sockets.NetworkStream = client.GetStream()
                                                       Dim request(4095) As Byte
                                                       stream.Read(request, 0, request.Length)
                                                       Dim reply As Byte() = System.Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & answer.Length & vbCrLf & vbCrLf & answer)
                                                       stream.Write(reply, 0, reply.Length)
                                                   End Using
                                               End While
                                           End Sub)
        server.IsBackground = True
        server.Start()
    End Sub
End Module
