Imports System.Runtime.InteropServices

''' <summary>
''' Wake-on-LAN is never sent on this machine's network: Capture makes two network namespaces
''' joined by a veth pair, runs the job with the calling thread inside the first, and returns what
''' a UDP socket in the second received on the Wake-on-LAN port. Needs root and iproute2.
''' </summary>
Friend Module Netns
    <DllImport("libc", SetLastError:=True)>
    Private Function setns(ByVal fd As Integer, ByVal nstype As Integer) As Integer
    End Function

    Private Const CLONE_NEWNET As Integer = &H40000000

    Private Sub Ip(ByVal args As String)
        Dim p As Process = Process.Start(New ProcessStartInfo("ip", args) With {.UseShellExecute = False, .RedirectStandardError = True})
        p.WaitForExit()
    End Sub

    Private Sub Enter(ByVal path As String)
        Using ns As New System.IO.FileStream(path, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            If setns(ns.SafeFileHandle.DangerousGetHandle().ToInt32(), CLONE_NEWNET) <> 0 Then
                Throw New InvalidOperationException("setns " & path & ": " & Marshal.GetLastWin32Error())
            End If
        End Using
    End Sub

    Public Function Capture(ByVal job As Action, Optional ByVal port As Integer = 12287) As Byte()
        Ip("netns del cgsend") : Ip("netns del cgwake")
        Ip("netns add cgsend") : Ip("netns add cgwake")
        Ip("link add cgveth0 netns cgsend type veth peer name cgveth1 netns cgwake")
        Ip("-n cgsend addr add 10.99.0.1/24 dev cgveth0") : Ip("-n cgwake addr add 10.99.0.2/24 dev cgveth1")
        Ip("-n cgsend link set cgveth0 up") : Ip("-n cgwake link set cgveth1 up")
        Ip("-n cgsend route add default dev cgveth0")
        Dim received As Byte() = Nothing
        Dim ready As New Threading.ManualResetEvent(False)
        Dim listener As New Threading.Thread(Sub()
                                                  Enter("/var/run/netns/cgwake")
                                                  Using socket As New Net.Sockets.UdpClient(port)
                                                      socket.Client.ReceiveTimeout = 5000
                                                      ready.Set()
                                                      Dim from As New Net.IPEndPoint(Net.IPAddress.Any, 0)
                                                      Try
                                                          received = socket.Receive(from)
                                                      Catch ex As Net.Sockets.SocketException
                                                      End Try
                                                  End Using
                                              End Sub)
        listener.Start()
        ready.WaitOne(5000)
        Dim home As New System.IO.FileStream("/proc/self/task/" & Syscall_gettid() & "/ns/net", System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Try
            Enter("/var/run/netns/cgsend")
            job()
        Finally
            setns(home.SafeFileHandle.DangerousGetHandle().ToInt32(), CLONE_NEWNET)
            home.Close()
            listener.Join()
            Ip("netns del cgsend") : Ip("netns del cgwake")
        End Try
        Return received
    End Function

    <DllImport("libc", EntryPoint:="syscall")>
    Private Function syscall(ByVal number As Long) As Integer
    End Function

    Private Function Syscall_gettid() As Integer
        Return syscall(186)
    End Function

    ''' <summary>The magic packet for mac: six 0xFF bytes and sixteen copies of the address.</summary>
    Public Function MagicPacket(ByVal mac As String) As Byte()
        Dim packet As New List(Of Byte)
        For k As Integer = 1 To 6
            packet.Add(&HFF)
        Next
        For k As Integer = 1 To 16
            For j As Integer = 0 To 5
                packet.Add(Convert.ToByte(mac.Substring(j * 2, 2), 16))
            Next
        Next
        Return packet.ToArray()
    End Function
End Module
