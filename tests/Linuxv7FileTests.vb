''' <summary>
''' The Linuxv7 editor's file jobs: Generate wlx.ini, New, Open, Display loaded and generated
''' file, through the editor's menu items as a user runs them. The reader lowercases what it
''' reads, so the texts typed here are lower case where the file is to come back the same.
''' </summary>
Public Class Linuxv7FileTests

    ''' <summary>Opens the editor as the selection window does, with no sessions left over.</summary>
    Private Shared Function OpenEditor() As Linuxv7
        GlobalVar.guilanguage = "en-US"
        GlobalVar.wizard_active = False
        GlobalVar.newconfig = False
        For Each list As ArrayList In New ArrayList() {globalv7icaArray, globalv7rdpArray, globalv7fireArray, globalv7tecArray, globalv7sshArray, _
                                                       globalv7vdmArray, globalv7xdmcpArray, globalv7vncArray, globalv7customArray}
            list.Clear()
        Next
        ' A form that an earlier test left open is dropped; the next one starts empty.
        My.Forms.Linuxv7.Dispose()
        Dim f As Linuxv7 = My.Forms.Linuxv7
        f.Show()
        Return f
    End Function

    ''' <summary>A setting on every tab, and one session of each kind (two ICA sessions).</summary>
    Private Shared Sub Fill(ByVal f As Linuxv7)
        f.TextBox1.Text = "ftp.example"
        f.ComboBox153.Text = "USB"
        f.ComboBox154.Text = "Hard Disk"
        f.ComboBox155.Text = "PXE-LAN"
        f.ComboBox33.Text = "Low"
        f.CheckBox32.Checked = True
        f.ComboBox28.Text = "German"
        f.ComboBox29.Text = "French"
        f.ComboBox34.Text = "COM2"
        f.ComboBox35.Text = "9600"
        f.NumericUpDown1.Value = 7
        f.NumericUpDown4.Value = 5
        f.TextBox42.Text = "add.ini"
        f.ComboBox24.Text = "1280x1024"
        f.TextBox25.Text = "ff0000"
        f.TextBox43.Text = "0000ff"
        f.NumericUpDown5.Value = 10
        f.CheckBox20.Checked = True
        f.TextBox24.Text = "time.example"
        f.ComboBox13.Text = "24-hour format"
        f.ComboBox14.Text = "Europe"
        f.ComboBox40.Text = "Berlin"
        f.TextBox20.Text = "client7"
        f.ComboBox47.Text = "no"
        f.TextBox36.Text = "vncpw"
        f.ComboBox30.Text = "LPT1"
        f.TextBox32.Text = "laser one"
        f.CheckBox28.Checked = True
        f.CheckBox37.Checked = True
        f.TextBox27.Text = "lpd.example"
        f.TextBox28.Text = "queue1"
        f.TextBox204.Text = "jet.example"
        f.TextBox203.Text = "jet one"
        f.ComboBox79.Text = "wlan0"
        f.TextBox14.Text = "office net"
        f.ComboBox6.Text = "1"
        f.TextBox19.Text = "key-one"
        f.TextBox13.Text = "pnlite.example"
        f.CheckBox11.Checked = True
        f.ComboBox91.Text = "Ctrl"
        f.ComboBox90.Text = "F5"
        f.CheckBox33.Checked = True
        f.TextBox7.Text = "http://home.example"

        Dim ica1 As New GlobalVar.ica : ica1.description = "Mail" : ica1.host = "ctx.example" : ica1.drive = "C" : ica1.device = "usb" : ica1.localcopy = True
        Dim ica2 As New GlobalVar.ica : ica2.description = "Office" : ica2.application = "Word" : ica2.browser = "10.0.0.1" : ica2.fullscreen = True
        Dim rdp As New GlobalVar.rdp : rdp.description = "Server" : rdp.host = "rds.example" : rdp.reconnect = "30" : rdp.comport = "COM1" : rdp.comdevice = "/dev/ttyS0"
        Dim fire As New GlobalVar.fire : fire.description = "intranet" : fire.URL = "http://intranet.example" : fire.autoconnect = True
        Dim tec As New GlobalVar.tec : tec.description = "host term" : tec.host = "mainframe.example" : tec.uimenu = True : tec.uistatus = True
        Dim ssh As New GlobalVar.ssh : ssh.description = "shell" : ssh.host = "ssh.example" : ssh.username = "admin"
        Dim vdm As New GlobalVar.vdm : vdm.description = "desktops" : vdm.host = "view.example" : vdm.port = "443" : vdm.usessl = True : vdm.desktop = "pool1"
        Dim xdmcp As New GlobalVar.xdmcp : xdmcp.description = "x session" : xdmcp.host = "x.example" : xdmcp.mode = "query"
        Dim vnc As New GlobalVar.vnc : vnc.description = "support" : vnc.host = "vnc.example" : vnc.ping = True
        Dim cust As New GlobalVar.custom : cust.description = "tool" : cust.command = "/usr/bin/tool" : cust.useterminal = True : cust.localcopy = True
        globalv7icaArray.AddRange(New Object() {ica1, ica2})
        globalv7rdpArray.Add(rdp)
        globalv7fireArray.Add(fire)
        globalv7tecArray.Add(tec)
        globalv7sshArray.Add(ssh)
        globalv7vdmArray.Add(vdm)
        globalv7xdmcpArray.Add(xdmcp)
        globalv7vncArray.Add(vnc)
        globalv7customArray.Add(cust)
    End Sub

    ''' <summary>File, Generate into a new folder, as the user answers the folder dialog.</summary>
    Private Shared Function Generate(ByVal f As Linuxv7) As String
        GlobalVar.settings_path = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "v7file-tests")
        If System.IO.Directory.Exists(GlobalVar.settings_path) Then
            System.IO.Directory.Delete(GlobalVar.settings_path, True)
        End If
        System.IO.Directory.CreateDirectory(GlobalVar.settings_path)
        Modal.ExpectDialogOk()
        Modal.ExpectMessage()
        f.GenerateToolStripMenuItem.PerformClick()
        Return System.IO.File.ReadAllText(System.IO.Path.Combine(GlobalVar.settings_path, "wlx.ini"))
    End Function

    ''' <summary>File, Open of the file the last Generate wrote.</summary>
    Private Shared Sub Open(ByVal f As Linuxv7)
        f.OpenFileDialog1.FileName = System.IO.Path.Combine(GlobalVar.settings_path, "wlx.ini")
        Modal.ExpectDialogOk()
        f.OpenToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub GenerateWritesEverySettingAndSessionInTheReadersForm()
        Dim f As Linuxv7 = OpenEditor()
        Fill(f)
        f.TextBox57.Text = "smb one" : f.TextBox56.Text = "office" : f.TextBox52.Text = "smb.example"
        f.TextBox53.Text = "laser" : f.TextBox54.Text = "erin" : f.TextBox55.Text = "pw" : f.CheckBox36.Checked = True
        Dim ini As String = Generate(f)
        f.Close()
        For Each line As String In New String() {"FileServer=ftp.example", "Bootorder=UHP", "Privilege=Low", "LockDown=yes", "Keyboard=de", _
                                                 "Language=fr_FR.UTF-8", "Serial=COM2 Baud=9600", "BeepVolume=7", "MicVolume=5", "Include=add.ini", _
                                                 "DisplaySettings=MON1 rotate-normal 1280x1024", "DeskColor=""ff0000 solid 0000ff""", _
                                                 "ScreenSaver=10 LockTerminal=yes", "TimeServer=time.example", "TimeFormat=""24-hour format""", _
                                                 "TimeZone=""Europe/Berlin"" ManualOverride=1", "TerminalName=client7", "SignOn=no", _
                                                 "VncPasswd=vncpw", "Printer=LPT1 Name=laser one Enable=yes", "Printer=LPD Host=lpd.example Queue=queue1", _
                                                 "JetDirectPrinter=jet.example Name=jet one", _
                                                 "Printer=SMBPrinter SMBPrinter=//smb.example/laser Name=smb one UserName=erin Password=pw Domain=office Enable=yes", "Device=wlan0 SSID=office net WepKey=1 Key1=key-one", _
                                                 "PNLiteServer=pnlite.example", "Seamless=yes", "HotKey1Char=Ctrl", "HotKey1Shift=F5", "RDPClipboard=yes", _
                                                 "Browser.Homepage=http://home.example", _
                                                 "Connect=ICA \" & vbCrLf & "Host=ctx.example \" & vbCrLf & "Description=Mail \" & vbCrLf & "ICADrives=C,usb \" & vbCrLf & "LocalCopy=yes" & vbCrLf & vbCrLf, _
                                                 "comports=COM1=/dev/ttyS0", "ReconnectSeconds=30 \", "Connect=vmware_viewclient \", "Desktop=pool1 \", _
                                                 "UIConfig=menu,status", "Connect=Custom \" & vbCrLf & "Description=tool \" & vbCrLf & "Command=/usr/bin/tool \" & vbCrLf & "RunTerminal=yes \" & vbCrLf & "LocalCopy=yes"}
            Assert.Contains(line, ini)
        Next
        ' Nothing empty: no key without a value, no flag that was not set.
        Assert.DoesNotMatch("=\s*(\\)?\r?\n", ini)
        Assert.DoesNotContain("=no", ini.Replace("SignOn=no", ""))
    End Sub

    <Fact>
    Public Sub AnEmptyFormGeneratesNoKey()
        Dim f As Linuxv7 = OpenEditor()
        Dim ini As String = Generate(f)
        f.Close()
        Assert.DoesNotContain("=", ini)
    End Sub

    <Fact>
    Public Sub NewClearsOnlyWhenConfirmed()
        Dim f As Linuxv7 = OpenEditor()
        Fill(f)
        f.ListView1.Items.Add("1.")
        Modal.Expect(Of Clear_all)(Sub(q) q.Schliessen.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Assert.Equal("ftp.example", f.TextBox1.Text)
        Assert.Equal(2, globalv7icaArray.Count)

        Modal.Expect(Of Clear_all)(Sub(q) q.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Assert.Equal("", f.TextBox1.Text)
        Assert.Equal("", f.ComboBox28.Text)
        Assert.False(f.CheckBox37.Checked)
        Assert.Equal(0, f.ListView1.Items.Count)
        Assert.Equal(0, globalv7icaArray.Count + globalv7customArray.Count)
        Assert.Equal(0, linux_ica_index)
        Dim ini As String = Generate(f)
        f.Close()
        Assert.DoesNotContain("=", ini)
    End Sub

    <Fact>
    Public Sub OpenBringsEverythingBackAndGenerateGivesTheSameFile()
        Dim f As Linuxv7 = OpenEditor()
        Fill(f)
        f.TextBox7.Text = "http://home.example/start?lang=de"
        Dim first As String = Generate(f)
        Modal.Expect(Of Clear_all)(Sub(q) q.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Open(f)
        Assert.Equal("ftp.example", f.TextBox1.Text)
        Assert.Equal("German", f.ComboBox28.Text)
        Assert.Equal("French", f.ComboBox29.Text)
        Assert.Equal("LPT1", f.ComboBox30.Text)
        Assert.Equal("Berlin", f.ComboBox40.Text)
        Assert.True(f.CheckBox37.Checked)
        Assert.Equal(New Integer() {2, 1, 1, 1, 1, 1, 1, 1, 1}, New Integer() {f.ListView1.Items.Count, f.ListView2.Items.Count, f.ListView3.Items.Count, _
            f.ListView4.Items.Count, f.ListView5.Items.Count, f.ListView6.Items.Count, f.ListView7.Items.Count, f.ListView8.Items.Count, f.ListView9.Items.Count})
        Assert.Equal("/usr/bin/tool", CType(globalv7customArray(0), GlobalVar.custom).command)
        Assert.Equal(first, Generate(f))
        System.IO.File.WriteAllText(System.IO.Path.Combine(GlobalVar.settings_path, "wlx.ini"), LinuxFileTests.HandWritten)
        Modal.Expect(Of Clear_all)(Sub(q) q.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Open(f)
        Assert.Equal("Hard Disk", f.ComboBox153.Text)
        Assert.Equal("fs2", f.TextBox1.Text)
        Assert.Equal(New Integer() {2, 1}, New Integer() {f.ListView1.Items.Count, f.ListView2.Items.Count})
        f.Close()
    End Sub

    <Fact>
    Public Sub DisplayGeneratedFileShowsTheFileWithoutWritingIt()
        Dim f As Linuxv7 = OpenEditor()
        Fill(f)
        Dim ini As String = Generate(f)
        System.IO.File.Delete(System.IO.Path.Combine(GlobalVar.settings_path, "wlx.ini"))
        Dim shown As String = Nothing
        Modal.Expect(Of Display_configured_file)(Sub(d)
                                                     shown = d.RichTextBox1.Text
                                                     d.Schliessen.PerformClick()
                                                 End Sub)
        f.DisplayGeneratedFileToolStripMenuItem.PerformClick()
        f.Close()
        Assert.Equal(ini, shown)
        Assert.False(System.IO.File.Exists(System.IO.Path.Combine(GlobalVar.settings_path, "wlx.ini")))
    End Sub

    <Fact>
    Public Sub DisplayLoadedFileShowsTheOpenedFile()
        Dim f As Linuxv7 = OpenEditor()
        Modal.ExpectMessage()
        f.DisplayLoadedFileToolStripMenuItem.PerformClick()
        Assert.Equal("No file has been opened", Modal.Messages(Modal.Messages.Count - 1))
        Fill(f)
        Dim ini As String = Generate(f)
        Open(f)
        Dim shown As String = Nothing
        Modal.Expect(Of Display_opened_file)(Sub(d)
                                                 shown = d.RichTextBox1.Text
                                                 d.Schliessen.PerformClick()
                                             End Sub)
        f.DisplayLoadedFileToolStripMenuItem.PerformClick()
        f.Close()
        Assert.Equal(ini, shown)
    End Sub
End Class
