Imports System.IO

''' <summary>
''' The Linux editor's file jobs: settings on its tabs and one session of each kind, then File >
''' Generate, New, Open and View > Display loaded / configured file, their dialogs answered
''' through Modal.
''' </summary>
Public Class LinuxFileTests

    ''' <summary>The editor as the program keeps it, cleared by New as a user confirms it.</summary>
    Private Shared Function Editor() As Linux
        GlobalVar.guilanguage = "en-US"
        GlobalVar.newconfig = False
        GlobalVar.Cancled = False
        Dim f As Linux = My.Forms.Linux
        f.Show()
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Something on every tab, as a user sets it. Text goes in lowercase: the reader lowercases
    ''' the values of the setting lines.
    ''' </summary>
    Private Shared Sub SetSettings(ByVal f As Linux)
        f.TextBox1.Text = "fs1"
        Pick(f.ComboBox1, "1 - Upgrade and Downgrade")
        f.CheckBox15.Checked = True
        Pick(f.ComboBox153, "USB")
        Pick(f.ComboBox33, "low")
        f.CheckBox32.Checked = True
        f.CheckBox2.Checked = True
        f.CheckBox13.Checked = True
        f.TextBox15.Text = "30"
        Pick(f.ComboBox28, "German")
        Pick(f.ComboBox29, "Swiss German")
        Pick(f.ComboBox41, "Fast")
        Pick(f.ComboBox43, "1/2")
        f.NumericUpDown1.Value = 5
        f.CheckBox38.Checked = True
        Pick(f.ComboBox36, "Even")
        Pick(f.ComboBox24, "1024x768")
        f.TextBox25.Text = "0 128 255"
        Pick(f.ComboBox32, "Center")
        Pick(f.ComboBox11, "16 bit")
        Pick(f.ComboBox27, "Moving Image")
        f.TextBox24.Text = "ntp1"
        Pick(f.ComboBox13, "24-hour format")
        Pick(f.ComboBox85, "Central European")
        f.CheckBox17.Checked = True
        Pick(f.ComboBox93, "Mar") : Pick(f.ComboBox91, "Last") : Pick(f.ComboBox90, "Sun")
        Pick(f.ComboBox92, "Oct") : Pick(f.ComboBox89, "Last") : Pick(f.ComboBox88, "Sun")
        Pick(f.ComboBox87, "W. Europe")
        Pick(f.ComboBox86, "W. Europe")
        Pick(f.ComboBox2, "100M-FD")
        f.TextBox51.Text = "1400"
        f.TextBox39.Text = "kiosk"
        f.TextBox207.Text = "corp"
        f.TextBox290.Text = "dc1"
        f.TextBox6.Text = "public"
        f.TextBox285.Text = "ldap1"
        f.TextBox300.Text = "corp"
        f.CheckBox10.Checked = True
        f.TextBox36.Text = "vncpw"
        Pick(f.ComboBox10, "Read only")
        Pick(f.ComboBox30, "LPT1")
        f.TextBox32.Text = "office"
        f.CheckBox28.Checked = True
        f.CheckBox37.Checked = True
        f.TextBox27.Text = "printhost"
        f.TextBox28.Text = "queue1"
        f.TextBox178.Text = "smbhost"
        f.TextBox181.Text = "share"
        f.TextBox180.Text = "laser"
        f.TextBox176.Text = "secret"
        f.TextBox204.Text = "jd1"
        f.CheckBox91.Checked = True
        Pick(f.ComboBox79, "wlan0")
        Pick(f.ComboBox7, "Managed")
        f.TextBox14.Text = "corpnet"
        Pick(f.ComboBox81, "WEP")
        Pick(f.ComboBox82, "HEX")
        Pick(f.ComboBox83, "128")
        f.TextBox19.Text = "a1b2c3"
        Pick(f.ComboBox8, "http")
        f.TextBox13.Text = "pnl1"
        f.TextBox21.Text = "/home"
        f.CheckBox8.Checked = True
        Pick(f.ComboBox12, "ctrl")
        Pick(f.ComboBox51, "F1")
        f.TextBox7.Text = "http://intranet"
    End Sub

    ''' <summary>One session of each kind, in its list and array as its dialog adds it.</summary>
    Private Shared Sub AddSessions(ByVal f As Linux)
        Dim add = Sub(lv As ListView, sessions As ArrayList, s As Object, description As String, host As String)
                      sessions.Add(s)
                      lv.Items.Add(New ListViewItem(New String() {sessions.Count & ".", description, host}))
                  End Sub
        add(f.ListView1, GlobalVar.globallicaArray, New GlobalVar.ica With {.description = "Citrix Desktop", .host = "xa1", .fullscreen = True, .username = "Anna", .showmenu = True}, "Citrix Desktop", "xa1")
        add(f.ListView2, GlobalVar.globallrdpArray, New GlobalVar.rdp With {.description = "Terminal", .host = "ts1", .lxautoconnect = True, .drives = "B", .basedir = "/tmp", .comport = "COM1", .comdevice = "/dev/ttyS0"}, "Terminal", "ts1")
        add(f.ListView3, GlobalVar.globallfireArray, New GlobalVar.fire With {.description = "web", .URL = "http://portal", .localcopy = True}, "web", "")
        add(f.ListView4, GlobalVar.globalltecArray, New GlobalVar.tec With {.description = "host", .host = "mainframe", .uimenu = True, .uistatus = True, .echo = True}, "host", "mainframe")
        add(f.ListView5, GlobalVar.globallsshArray, New GlobalVar.ssh With {.description = "shell", .host = "srv1", .username = "root"}, "shell", "srv1")
        add(f.ListView6, GlobalVar.globallxdmcpArray, New GlobalVar.xdmcp With {.description = "x", .host = "xsrv", .indirect = True, .chooser = True}, "x", "xsrv")
        add(f.ListView7, GlobalVar.globallvncArray, New GlobalVar.vnc With {.description = "helpdesk", .host = "pc7", .display = "True"}, "helpdesk", "pc7")
        add(f.ListView8, GlobalVar.globallnxArray, New GlobalVar.nx With {.description = "nomachine", .host = "nx1", .ping = True}, "nomachine", "nx1")
    End Sub

    Private Shared Function Generate(ByVal f As Linux) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "wlx" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        GlobalVar.settings_path = folder
        Modal.Messages.Clear()
        Modal.ExpectDialogOk()
        Modal.ExpectMessage()
        f.GenerateToolStripMenuItem.PerformClick()
        Assert.Equal("The file wlx.ini was successfully created in folder " & folder, Modal.Messages(0))
        Return Path.Combine(folder, "wlx.ini")
    End Function

    Private Shared Function Display(ByVal f As Linux, ByVal item As ToolStripMenuItem) As String
        Dim shown As String = Nothing
        Modal.Expect(Function(d) TypeOf d Is Wizard_Tips, Sub(d)
                                                                shown = CType(d, Wizard_Tips).RichTextBox1.Text
                                                                CType(d, Wizard_Tips).Schliessen.PerformClick()
                                                            End Sub)
        item.PerformClick()
        Return shown
    End Function

    <Fact>
    Public Sub GenerateWritesEachSettingAndSessionAsTheReaderTakesIt()
        Dim f As Linux = Editor()
        SetSettings(f)
        AddSessions(f)
        Dim text As String = File.ReadAllText(Generate(f))
        Dim lines() As String = text.Split({vbCrLf}, StringSplitOptions.None)
        For Each expected As String In {"FileServer=fs1", "AutoLoad=1", "EnableLocal=yes", "Bootorder=UNN", "Privilege=low LockDown=yes",
                                        "DesktopTaskbar=bottom AutoHide=yes", "AutoSignoff=yes Shutdown=yes ShutdownCounter=30",
                                        "Keyboard=de", "Language=de_CH.UTF-8", "MouseSpeed=2", "RepeatDelay=3", "CursorHideDelay=yes",
                                        "Serial=COM1 Baud=9600 Parity=Even", "HomePage=http://intranet",
                                        "Resolution=1024x768", "DeskColor=0 128 255", "Desktop=bitmap.xpm Layout=Center", "DesktopColorDepth=16",
                                        "ScreenSaver=10 LockTerminal=no Type=3", "TimeServer=ntp1", "TimeFormat=24-hour format",
                                        "TimeZone=CET Daylight=yes Start=030507 End=100507 TimeZoneName=W. Europe Standard Time DaylightName=W. Europe Daylight Time",
                                        "EthernetSpeed=100M-FD", "Network.eth0.MTU=1400", "AutoLogin=kiosk", "Community=public,1",
                                        "Auth_SMB.conf=domain=corp server=dc1",
                                        "Printer=LPT1 Name=office Enabled=yes", "Printer=LPD Host=printhost Queue=queue1", "JetDirectPrinter=jd1 Enabled=yes",
                                        "SMBPrinter=//smbhost/share Name=laser Password=secret", "ldap.conf=server=ldap1 dcbase=corp", "BeepVolume=5",
                                        "Device=wlan0 Mode=Managed SSID=corpnet Key1=a1b2c3 KeyType=HEX KeySize=128 Auth=WEP",
                                        "ICABrowsing=http", "PNLiteServer=pnl1", "ICADrives=B,disk,rw,/home",
                                        "ICAHotkeys=yes Hotkey1Char=ctrl Hotkey1Shift=F1",
                                        "Connect=ICA \", "Description=Citrix Desktop \", "FullScreen=yes \", "Username=Anna \", "StartMenu=1",
                                        "Connect=RDP \", "AutoConnect=yes \", "drives=B,,/tmp \", "comports=COM1=/dev/ttyS0",
                                        "Connect=Firefox \", "URL=http://portal \", "LocalCopy=yes",
                                        "Connect=TEC \", "Echo=1 \", "UIConfig=menu,status",
                                        "Connect=SSH \", "Username=root", "Connect=XDMCP \", "Host=xsrv Indirect Mode=Chooser",
                                        "Connect=VNC_Viewer \", "Display=yes", "Connect=NX \", "Ping=yes"}
            Assert.Contains(expected, lines)
        Next
        ' Each block is followed by an empty line.
        Assert.Contains("StartMenu=1" & vbCrLf & vbCrLf & "Connect=RDP \", text)
        ' Nothing that was not set: no key without a value.
        Assert.DoesNotContain("= ", text)
        Assert.False(lines.Any(Function(l) l.EndsWith("=")))
    End Sub

    <Fact>
    Public Sub OpenBringsBackEverySettingAndSessionAndGenerateAgainGivesTheSameFile()
        Dim f As Linux = Editor()
        SetSettings(f)
        f.TextBox7.Text = "http://intranet/start?lang=de"
        AddSessions(f)
        Dim ini As String = Generate(f)
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        GlobalVar.settings_path = Path.GetDirectoryName(ini)
        f.OpenFileDialog1.FileName = ini
        Modal.ExpectDialogOk()
        f.OpenToolStripMenuItem.PerformClick()
        Assert.Equal("fs1", f.TextBox1.Text)
        Assert.Equal("German", f.ComboBox28.Text)
        Assert.Equal("Swiss German", f.ComboBox29.Text)
        Assert.Equal("Central European", f.ComboBox85.Text)
        Assert.Equal("Oct", f.ComboBox92.Text)
        Assert.Equal("W. Europe", f.ComboBox87.Text)
        Assert.Equal("kiosk", f.TextBox39.Text)
        Assert.Equal("LPT1", f.ComboBox30.Text)
        Assert.Equal("HEX", f.ComboBox82.Text)
        Assert.Equal("128", f.ComboBox83.Text)
        Assert.Equal({1, 1, 1, 1, 1, 1, 1, 1}, {f.ListView1, f.ListView2, f.ListView3, f.ListView4, f.ListView5, f.ListView6, f.ListView7, f.ListView8}.Select(Function(lv) lv.Items.Count))
        Assert.Equal("Citrix Desktop", CType(GlobalVar.globallicaArray(0), GlobalVar.ica).description)
        Assert.True(CType(GlobalVar.globallrdpArray(0), GlobalVar.rdp).lxautoconnect)
        Assert.True(CType(GlobalVar.globallxdmcpArray(0), GlobalVar.xdmcp).chooser)
        Assert.Equal(File.ReadAllText(ini), Display(f, f.DisplayLoadedFileToolStripMenuItem))
        Assert.Equal(File.ReadAllText(ini), File.ReadAllText(Generate(f)))
        ' A file written by hand: each line after a block is read too.
        File.WriteAllText(ini, HandWritten)
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Modal.ExpectDialogOk()
        f.OpenToolStripMenuItem.PerformClick()
        Assert.Equal("Hard Disk", f.ComboBox153.Text)
        Assert.Equal("fs2", f.TextBox1.Text)
        Assert.Equal({2, 1}, {f.ListView1.Items.Count, f.ListView2.Items.Count})
    End Sub

    ''' <summary>
    ''' A boot order of one letter; blocks followed, without an empty line, by a setting and by a
    ''' block of the same or an earlier kind.
    ''' </summary>
    Friend Const HandWritten As String = "Bootorder=H" & vbCrLf & "Connect=RDP \" & vbCrLf & "Description=Desk" & vbCrLf & "FileServer=fs2" & vbCrLf &
        "Connect=ICA \" & vbCrLf & "Description=Mail" & vbCrLf & "Connect=ICA \" & vbCrLf & "Description=Backup" & vbCrLf

    <Fact>
    Public Sub NewClearsSettingsAndSessionsOnlyWhenConfirmed()
        Dim f As Linux = Editor()
        SetSettings(f)
        AddSessions(f)
        Modal.Expect(Of Clear_all)(Sub(c) c.Schliessen.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Assert.Equal("fs1", f.TextBox1.Text)
        Assert.Equal(1, f.ListView8.Items.Count)
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Assert.Equal("", f.TextBox1.Text)
        Assert.Equal("", f.ComboBox28.Text)
        Assert.Equal("", f.TextBox35.Text)
        Assert.False(f.CheckBox37.Checked)
        Assert.Equal(0, f.ListView1.Items.Count + f.ListView8.Items.Count + GlobalVar.globallicaArray.Count + GlobalVar.globallnxArray.Count)
        Assert.Equal(1, GlobalVar.lnxsessioncounter)
        Assert.DoesNotContain("=", Display(f, f.DisplayConfiguredFileToolStripMenuItem))
        Assert.False(GlobalVar.newconfig)
    End Sub

    <Fact>
    Public Sub DisplayConfiguredFileShowsWhatGenerateWritesAndLoadedFileNeedsAnOpenedFile()
        Dim f As Linux = Editor()
        SetSettings(f)
        AddSessions(f)
        Dim shown As String = Display(f, f.DisplayConfiguredFileToolStripMenuItem)
        Assert.Contains("FileServer=fs1", shown)
        Assert.Equal(File.ReadAllText(Generate(f)), shown)
        My.Forms.Linux.Dispose()
        f = Editor()
        Modal.Messages.Clear()
        Modal.ExpectMessage()
        f.DisplayLoadedFileToolStripMenuItem.PerformClick()
        Assert.Equal("No file has been opened", Modal.Messages(0))
    End Sub

    ''' <summary>
    ''' The working file goes to TEMP, also a Linux path; with TEMP and TMP unset, to the folder
    ''' c: beside the program.
    ''' </summary>
    <Fact>
    Public Sub TheWorkingFileGoesToTempOrToDriveC()
        Dim temp As String = Environment.GetEnvironmentVariable("TEMP")
        Dim tmp As String = Environment.GetEnvironmentVariable("TMP")
        Try
            Dim f As Linux = Editor()
            f.TextBox1.Text = "fs1"
            Dim folder As String = Path.Combine(Path.GetTempPath(), "temp" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(folder)
            Environment.SetEnvironmentVariable("TEMP", folder)
            Assert.Contains("FileServer=fs1", Display(f, f.DisplayConfiguredFileToolStripMenuItem))
            Assert.True(File.Exists(Path.Combine(folder, "wlxtemp.ini")))
            Environment.SetEnvironmentVariable("TEMP", Nothing)
            Environment.SetEnvironmentVariable("TMP", Nothing)
            File.Delete(Path.Combine("c:", "wlxtemp.ini"))
            Assert.Contains("FileServer=fs1", Display(f, f.DisplayConfiguredFileToolStripMenuItem))
            Assert.True(File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "c:", "wlxtemp.ini")))
        Finally
            Environment.SetEnvironmentVariable("TEMP", temp)
            Environment.SetEnvironmentVariable("TMP", tmp)
        End Try
    End Sub
End Class
