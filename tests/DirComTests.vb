Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The DirCom form as the selection window opens it: the range and port typed, an action chosen,
''' Send clicked. Thin clients are stood in by TCP listeners on 127.0.0.x that record what they
''' receive and answer; Wake-on-LAN goes out only inside Netns.Capture.
''' </summary>
Public Class DirComTests

    ''' <summary>Stand-ins for thin clients: one listener on each address, all on one port below
    ''' 32768 (the form converts the port to Int16).</summary>
    Private Class Clients
        Implements IDisposable
        Public Port As Integer
        Private ReadOnly listeners As New List(Of TcpListener)
        Private ReadOnly got As New Dictionary(Of String, List(Of String))

        Public Sub New(ByVal ParamArray addresses As String())
            Port = 20000 + New Random().Next(10000)
            Do
                Try
                    For Each a As String In addresses
                        Dim l As New TcpListener(IPAddress.Parse(a), Port)
                        l.Start()
                        listeners.Add(l)
                        got(a) = New List(Of String)
                    Next
                    Exit Do
                Catch ex As SocketException
                    Dispose()
                    Port += 1
                End Try
            Loop
            For Each l As TcpListener In listeners
                Dim listener As TcpListener = l
                Dim t As New Threading.Thread(Sub() Serve(listener))
                t.IsBackground = True
                t.Start()
            Next
        End Sub

        Private Sub Serve(ByVal l As TcpListener)
            Dim address As String = CType(l.LocalEndpoint, IPEndPoint).Address.ToString()
            Try
                While True
                    Using c As TcpClient = l.AcceptTcpClient()
                        Dim buffer(4095) As Byte
                        Dim n As Integer = c.GetStream().Read(buffer, 0, buffer.Length)
                        SyncLock got
                            got(address).Add(System.Text.Encoding.UTF8.GetString(buffer, 0, n))
                        End SyncLock
                        Dim answer As Byte() = System.Text.Encoding.ASCII.GetBytes("OK")
                        c.GetStream().Write(answer, 0, answer.Length)
                    End Using
                End While
            Catch ex As SocketException
            Catch ex As ObjectDisposedException
            End Try
        End Sub

        ''' <summary>What the client at address received, one entry a connection.</summary>
        Public Function Received(ByVal address As String) As String()
            SyncLock got
                Return got(address).ToArray()
            End SyncLock
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each l As TcpListener In listeners
                l.Stop()
            Next
            listeners.Clear()
        End Sub
    End Class

    ''' <summary>The form as the selection window opens it.</summary>
    Private Shared Function Opened() As DirCom
        ' Opening the form closes the selection window, whose making reads these.
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\\BelteNex\\ConfGen")
            k.SetValue("Language", "en-US")
            k.SetValue("NoAutoUpdate", "1")
        End Using
        Dim f As DirCom = My.Forms.DirCom
        f.Show()
        Return f
    End Function

    ''' <summary>The form with the range and port typed.</summary>
    Private Shared Function Form(ByVal start As String, ByVal [end] As String, ByVal port As Integer) As DirCom
        Dim f As DirCom = Opened()
        f.start_URI.Text = start
        f.end_URI.Text = [end]
        f.start_Port.Text = port.ToString()
        Return f
    End Function

    ''' <summary>Send, answering the summary box; returns its text.</summary>
    Private Shared Function Send(ByVal f As DirCom) As String
        Modal.Messages.Clear()
        Modal.ExpectMessage()
        f.SendBtn.PerformClick()
        Return Modal.Messages(0)
    End Function

    ''' <summary>A send to an address where nothing listens reports the error; the next send,
    ''' which works, reports none.</summary>
    <Fact>
    Public Sub RebootReachesEveryClientOfTheRange()
        Using tc As New Clients("127.0.0.1", "127.0.0.2", "127.0.0.3", "127.0.0.4")
            Dim f As DirCom = Form("127.0.0.5", "", tc.Port)
            Try
                f.Btn_WTOS_Reboot.Checked = True
                Dim sent As String = "Reboot has been send with following message received:" & vbCrLf
                Dim refused As String = Send(f)
                Assert.StartsWith(sent, refused)
                Assert.NotEqual(sent, refused)
                f.start_URI.Text = "127.0.0.1"
                f.end_URI.Text = "127.0.0.3"
                Assert.Equal(sent, Send(f))
                For Each a As String In {"127.0.0.1", "127.0.0.2", "127.0.0.3"}
                    Assert.Equal({"&V52&CI=59|RB=1"}, tc.Received(a))
                Next
                Assert.Empty(tc.Received("127.0.0.4"))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    ''' <summary>With the end address left empty the command goes to the start address alone.</summary>
    <Fact>
    Public Sub ShutdownWithoutEndAddressReachesTheStartAddressAlone()
        Using tc As New Clients("127.0.0.1", "127.0.0.2")
            Dim f As DirCom = Form("127.0.0.1", "", tc.Port)
            Try
                f.Btn_WTOS_Shutdown.Checked = True
                Assert.Equal("Shutdown has been send with following message received:" & vbCrLf, Send(f))
                Assert.Equal({"&V52&CI=59|RB=0|MT=3||HS=1.1.1.1|"}, tc.Received("127.0.0.1"))
                Assert.Empty(tc.Received("127.0.0.2"))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    ''' <summary>Typing the server chooses the action; the space is sent URL-encoded.</summary>
    <Fact>
    Public Sub RefreshSendsTheTypedServer()
        Using tc As New Clients("127.0.0.1")
            Dim f As DirCom = Form("127.0.0.1", "", tc.Port)
            Try
                f.WTOS_WDM_refresh.Text = "srv one"
                Assert.StartsWith("Refresh has been send", Send(f))
                Assert.Equal({"&V51&HS=srv+one|PO=80"}, tc.Received("127.0.0.1"))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub FindSendsTheTypedServer()
        Using tc As New Clients("127.0.0.1")
            Dim f As DirCom = Form("127.0.0.1", "", tc.Port)
            Try
                f.WTOS_WDM_find.Text = "srv2"
                Assert.StartsWith("Find has been send", Send(f))
                Assert.Equal({"&V50|HS=srv2|PO=80|NEW=1"}, tc.Received("127.0.0.1"))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub RenameSendsTheTypedName()
        Using tc As New Clients("127.0.0.1", "127.0.0.2")
            Dim f As DirCom = Form("127.0.0.1", "127.0.0.2", tc.Port)
            Try
                f.WTOS_new.Text = "tc 01"
                Assert.StartsWith("Rename has been send", Send(f))
                Assert.Equal({"&V56&CI=56|CN=tc+01"}, tc.Received("127.0.0.2"))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    ''' <summary>Linux: Reboot, then Execute and Change, which send the payload of the last reboot.</summary>
    <Fact>
    Public Sub LinuxRebootThenExecuteSendTheRebootPayload()
        Using tc As New Clients("127.0.0.1")
            Dim f As DirCom = Form("127.0.0.1", "", tc.Port)
            Try
                f.TabControl1.SelectedTab = f.LX
                f.Btn_LX_Reboot.Checked = True
                Assert.StartsWith("Reboot has been send", Send(f))
                f.Btn_LX_Execute.Checked = True
                Assert.StartsWith("Execute has been send", Send(f))
                f.Btn_LX_Change.Checked = True
                Assert.StartsWith("Change has been send", Send(f))
                Assert.Equal({"&V52&CI=59|RB=1", "&V52&CI=59|RB=1", "&V52&CI=59|RB=1"}, tc.Received("127.0.0.1"))
            Finally
                f.Close()
            End Try
        End Using
    End Sub

    ''' <summary>Typing the MAC chooses Wake-on-LAN; no address is needed.</summary>
    <Fact>
    Public Sub WakeOnLanSendsTheMagicPacket()
        Dim f As DirCom = Opened()
        Try
            Dim packet As Byte() = Netns.Capture(Sub()
                                                      f.WTOS_MAC.Text = "0080641A2B3C"
                                                      f.SendBtn.PerformClick()
                                                  End Sub)
            Assert.NotNull(packet)
            Assert.Equal(Netns.MagicPacket("0080641A2B3C"), packet.Skip(1).Take(102).ToArray())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LinuxWakeOnLanSendsTheMagicPacket()
        Dim f As DirCom = Opened()
        Try
            f.TabControl1.SelectedTab = f.LX
            Dim packet As Byte() = Netns.Capture(Sub()
                                                      f.LX_MAC.Text = "0080641A2B3D"
                                                      f.Btn_LX_WOL.Checked = True
                                                      f.SendBtn.PerformClick()
                                                  End Sub)
            Assert.NotNull(packet)
            Assert.Equal(Netns.MagicPacket("0080641A2B3D"), packet.Skip(1).Take(102).ToArray())
        Finally
            f.Close()
        End Try
    End Sub
End Class
