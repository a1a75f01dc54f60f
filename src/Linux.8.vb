Partial Public Class Linux
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes wlx.ini from the values set in the form and the eight session lists, each key in the
    ''' form that the Open reader (Linux.6.vb) parses, and only when it is set: a key alone on its
    ''' line, or several space-separated pairs on one line where the reader takes them so (printers,
    ''' serial port, screen saver, time zone, wireless, hotkeys, authentication). The sessions
    ''' follow in the reader's order ICA, RDP, browser, terminal emulation, SSH, XDMCP, VNC, NX:
    ''' each a block "Connect=&lt;type&gt; \" with one unindented "Key=value \" line a setting, the
    ''' last without the backslash, and an empty line after it. Everything goes into a working file
    ''' in TEMP (or TMP, or c:), which is copied into filepath unless displayconf asks only for the
    ''' working file.
    ''' </summary>
    Private Sub generate()
        Dim filenumber As Integer
        Dim ini As String
        Dim sec As String
        version = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & ".0" & My.Application.Info.Version.Revision

        ' An empty target folder falls back to drive C; the file name brings its own backslash.
        If filepath = "" Then
            filepath = "c:"
        End If
        ausgabepfad = filepath & "\wlx.ini"
        ' Environ gives "" for a variable that is not set (My.Application.GetEnvironmentVariable
        ' would throw), so TMP and then drive C are reached.
        ausgabe = Environ("TEMP")
        If ausgabe = "" Then : ausgabe = Environ("TMP") : End If
        If ausgabe = "" Then : ausgabe = "c:" : End If
        ausgabe = ausgabe & "\wlxtemp.ini"
        If System.IO.File.Exists(ausgabe) Then
            System.IO.File.Delete(ausgabe)
        End If

        ini = vbCrLf & ";*************************************************************" & vbCrLf _
            & ";*                                                           *" & vbCrLf _
            & ";*          This wlx.ini file was generated with the         *" & vbCrLf _
            & ";*             Configuration File Generator " & version & "           *" & vbCrLf _
            & ";*              Copyright by Taylor Samplewriter             *" & vbCrLf _
            & ";*                                                           *" & vbCrLf _
            & ";*                http://www.configtool.example              *" & vbCrLf _
            & ";*                                                           *" & vbCrLf _
            & ";*************************************************************" & vbCrLf

        '*************************** General 1
        ' One letter a boot device; the reader needs all three, so an empty second or third is N.
        ' The boot order is read from its boxes: their handlers run on TextChanged, which Mono does
        ' not raise when an entry is chosen again after the box was emptied (New).
        Dim boot As String = ""
        If ComboBox153.Text <> "" Then
            boot = BootLetter(ComboBox153.Text) & BootLetter(ComboBox154.Text) & BootLetter(ComboBox155.Text)
        End If
        sec = Keys("FileServer", fileserver) & Keys("RootPath", rootpath) & Keys("AutoLoad", Strings.Left(autoload, 1)) _
            & Keys("RapportServer", WDM) & Keys("FirmwareServer", firmwareserver) & Keys("FirmwareRootPath", firmwarerootpath) _
            & Keys("FirmwareUsername", firmwareusername) & Keys("FirmwarePassword", firmwarepassword) _
            & Keys("EnableLocal", YesIf(CheckBox15.Checked)) & Keys("AutoPower", YesIf(CheckBox14.Checked)) & Keys("Bootorder", boot) _
            & Keys("Privilege", privilege, "LockDown", YesIf(CheckBox32.Checked)) _
            & Keys("Desktop.DisableChanges", YesIf(CheckBox34.Checked)) & Keys("Desktop.DisableTaskbar", YesIf(CheckBox1.Checked)) _
            & Keys("Desktop.DisableDesktopMenu", YesIf(CheckBox7.Checked)) _
            & Keys("DesktopTaskbar", desktoptaskbar, "AutoHide", YesIf(CheckBox2.Checked)) _
            & Keys("AutoSignoff", YesIf(CheckBox12.Checked), "Shutdown", YesIf(CheckBox13.Checked), "ShutdownCounter", shutdowncounter)
        enablegeneral1 = sec <> ""
        ini = ini & Banner("General 1", sec)

        '*************************** General 2
        ' The serial port and its options share one line.
        sec = Keys("Serial", serial, "Baud", baud, "Parity", parity, "Stop", ser_stop, "Size", ser_size, "Flow", flow)
        sec = Keys("Keyboard", KeyboardCode(keyboard)) & Keys("Language", LanguageCode(Language)) _
            & Keys("MouseSpeed", Code(mousespeed, "Slow", "Medium (Default)", "Fast")) & Keys("MouseSwap", Code(mouseswap, "No", "Yes")) _
            & Keys("RepeatDelay", Code(repeatdelay, "1/5", "1/4", "1/3 (default)", "1/2", "3/4", "1", "2", "No Repeat")) _
            & Keys("RepeatRate", Code(repeatrate, "Slow", "Medium (Default)", "Fast")) _
            & Keys("CursorHideDelay", YesIf(CheckBox38.Checked)) & Keys("ConMgr.UseVersion", YesIf(CheckBox36.Checked)) _
            & Keys("BeepVolume", beepvolume) & Keys("BeepPitch", beeppitch) & Keys("BeepDuration", beepduration) _
            & sec & Keys("HomePage", homepage)
        enablegeneral2 = sec <> ""
        ini = ini & Banner("General 2", sec)

        '*************************** Display
        sec = Keys("Resolution", resolution) & Keys("DeskColor", deskcolor) & Keys("Desktop", desktop, "Layout", desk_layout) _
            & Keys("DesktopMode", IIf(desktopmode = "CE Mode", "ce", IIf(desktopmode = "Normal Desktop Mode", "dt", ""))) _
            & Keys("DesktopColorDepth", Split(desktopcolordepth & " ", " ")(0)) & Keys("BootSplash", bootsplashscreen) _
            & Keys("ScreenSaver", IIf(screensaver = "Disabled", "0", Split(screensaver & " ", " ")(0)), "LockTerminal", lock_term, _
                "Type", Code(scr_type, "Turn Screen Off", "Flying Bubbles", "Floating Lines", "Moving Image"), "Image", scr_image) _
            & Keys("dmonitor.enable", YesIf(CheckBox9.Checked)) & Keys("dmonitor.mode", dualmode) & Keys("dmonitor.primaryscreen", dualprimaryscreen) _
            & Keys("dmonitor.presolution", dualprimaryresolution) & Keys("dmonitor.prefresh", dualprimaryrefresh) _
            & Keys("dmonitor.sresolution", dualsecondaryresolution) & Keys("dmonitor.srefresh", dualsecondaryrefresh)
        enabledisplay = sec <> ""
        ini = ini & Banner("Display", sec)

        '*************************** Time
        ' The reader takes 14 characters off the two names, " Standard Time" and " Daylight Time".
        timezonestring = Keys("TimeZone", TimeZoneCode(TimeZone), "Daylight", YesIf(CheckBox17.Checked), _
            "Start", DstDate(Startmm, Startww, Startdd), "End", DstDate(Endmm, Endww, Enddd), _
            "TimeZoneName", IIf(TimeZoneName <> "", TimeZoneName & " Standard Time", ""), "DaylightName", IIf(DaylightName <> "", DaylightName & " Daylight Time", ""))
        sec = Keys("TimeServer", timeserver) & Keys("TimeFormat", timeformat) & timezonestring
        enabletime = sec <> ""
        ini = ini & Banner("Time", sec)

        '*************************** Network
        If CheckBox221.Checked Then
            sec = "use_last_logon"
        ElseIf CheckBox220.Checked Then
            sec = "use_blank_logon"
        Else
            sec = defaultuser
        End If
        sec = Keys("EthernetSpeed", ethernetspeed) & Keys("Network.eth0.MTU", MTUsize) & Keys("XFontServer", xfontserver) _
            & Keys("AddToEtcHosts", addtoetc) & Keys("SignOn", signon) & Keys("DefaultUser", sec) _
            & Keys("DefaultPassword", defaultpassword) & Keys("AutoLogin", autologin) _
            & Keys("DisableVNC", YesIf(CheckBox10.Checked)) & Keys("UsePasswd", IIf(CheckBox6.Checked, "1", "")) _
            & Keys("VncPasswd", vncpwd) & Keys("VncPrompt", IIf(CheckBox16.Checked, "1", "")) & Keys("UpdateEnabled", YesIf(CheckBox222.Checked))
        ' The last character of Community is the access level, after a separator the reader drops.
        If community <> "" And Code(snmprights, "No access", "Read only", "Read/Write") <> "" Then
            sec = sec & Keys("Community", community & "," & Code(snmprights, "No access", "Read only", "Read/Write"))
        End If
        ' The reader takes these two lines only as written here: the prefix joined to the first
        ' key, and values without spaces.
        If CheckBox218.Checked And msdomain <> "" Then
            sec = sec & "Auth_SMB.conf=" & Keys("domain", msdomain, "server", msserver, "backupserver", msbackupserver)
        End If
        If CheckBox219.Checked And ldapserver <> "" Then
            sec = sec & "ldap.conf=" & Keys("server", ldapserver, "dcbase", ldapdcdomain)
        End If
        enablenetwork = sec <> ""
        ini = ini & Banner("Network", sec)

        '*************************** Printing
        ' Every pair of a printer line belongs to the printer that its first key names, so a line
        ' is only written with that first key.
        localprinterstring = ""
        lpdprinterstring = ""
        jdprinterstring = ""
        smbprinterstring = ""
        If printerport <> "" Then
            localprinterstring = Keys("Printer", printerport, "Name", printername, "ModelID", printerid, "Enabled", YesIf(CheckBox28.Checked), _
                "EnabledLPD", YesIf(CheckBox29.Checked), "Default", YesIf(CheckBox136.Checked))
        End If
        If CheckBox37.Checked Then
            lpdprinterstring = Keys("Printer", "LPD", "Name", lpdprintername, "Host", lpdhosts, "Queue", lpdqueue, "ModelID", lpdprinterid, _
                "Enabled", YesIf(CheckBox27.Checked))
        End If
        If jdhost <> "" Then
            jdprinterstring = Keys("JetDirectPrinter", jdhost, "Name", jdname, "ModelID", jdprinterid, "Enabled", YesIf(CheckBox91.Checked), _
                "EnabledLPD", YesIf(CheckBox22.Checked))
        End If
        If smbhost <> "" And smbsharename <> "" Then
            smbprinterstring = Keys("SMBPrinter", "//" & smbhost & "/" & smbsharename, "Name", smbprintername, "UserName", smbuser, _
                "Password", smbpassword, "Domain", smbdomain, "ModelID", smbprinterid, "Enabled", YesIf(CheckBox142.Checked))
        End If
        sec = localprinterstring & lpdprinterstring & jdprinterstring & smbprinterstring
        enableprinting = sec <> ""
        ini = ini & Banner("Printing", sec)

        '*************************** Wireless
        WirelessStrg = Keys("Device", wirelessdevice, "Mode", mode, "SSID", ssid, "Channel", channel, "WepKey", wepkey, _
            "Key1", wepkey1, "Key2", wepkey2, "Key3", wepkey3, "Key4", wepkey4, "KeyType", wirelesskeytype, "KeySize", wirelesskeysize, _
            "Auth", wirelessauth, "AuthMode", wirelessauthmode, "PSKKey", wirelesspskkey, "EAPMethod", wirelesseapmethod, _
            "Identity", wirelessident, "Password", wirelesspass, "CACertificate", wirelesscacert, "Client_Certificate", wirelessclientcert, _
            "KeyFile", wirelesskeyfile, "KeyPass", wirelesskeypass)
        enablewireless = WirelessStrg <> ""
        ini = ini & Banner("Wireless", WirelessStrg)

        '*************************** ICA
        ' Drives and COM ports are lists read by position, so only empty places at the end are left out.
        hotkeystring = Keys("ICAHotkeys", YesIf(CheckBox8.Checked), _
            "Hotkey1Char", hotkey1, "Hotkey1Shift", hotkey1a, "Hotkey2Char", hotkey2, "Hotkey2Shift", hotkey2a, _
            "Hotkey3Char", hotkey3, "Hotkey3Shift", hotkey3a, "Hotkey4Char", hotkey4, "Hotkey4Shift", hotkey4a, _
            "Hotkey5Char", hotkey5, "Hotkey5Shift", hotkey5a, "Hotkey6Char", hotkey6, "Hotkey6Shift", hotkey6a, _
            "Hotkey7Char", hotkey7, "Hotkey7Shift", hotkey7a, "Hotkey8Char", hotkey8, "Hotkey8Shift", hotkey8a, _
            "Hotkey9Char", hotkey9, "Hotkey9Shift", hotkey9a, "Hotkey10Char", hotkey10, "Hotkey10Shift", hotkey10a, _
            "Hotkey11Char", hotkey11, "Hotkey11Shift", hotkey11a, "Hotkey12Char", hotkey12, "Hotkey12Shift", hotkey12a, _
            "Hotkey13Char", hotkey13, "Hotkey13Shift", hotkey13a, "Hotkey14Char", hotkey14, "Hotkey14Shift", hotkey14a, _
            "Hotkey15Char", hotkey15, "Hotkey15Shift", hotkey15a)
        icahotkeyset = hotkeystring <> ""
        sec = Keys("ICABrowsing", icabrowsing) & Keys("HttpBrowsing", httpbrowsing) & Keys("Seamless", YesIf(CheckBox11.Checked)) _
            & Keys("PNLiteServer", pnliteserver) & Keys("MPServer", mpserver) & Keys("ICAMultiFarm", YesIf(CheckBox3.Checked)) _
            & Keys("DisableDomain", YesIf(CheckBox4.Checked)) & Keys("DomainList", icadomainlist) & Keys("StopWatchMin", overscrolling) _
            & Keys("ICAProxyHost", icaproxy) & Keys("ICAProxyType", icaproxytype) & Keys("MPInStartMenu", YesIf(CheckBox223.Checked)) _
            & Keys("ICADrives", (icadrives & "," & icadevice & "," & icareadwrite & "," & icabasedir).TrimEnd(","c)) _
            & Keys("ICAComports", (icacomport & "," & icacomdevice).TrimEnd(","c)) & hotkeystring
        icaglobal = sec <> ""
        ini = ini & Banner("ICA", sec)

        '*************************** Sessions
        sec = ""
        For Each s As GlobalVar.ica In globallicaArray
            sec = sec & Block("ICA", "Description", s.description, "Host", s.host, "Application", s.application, "BrowserIP", s.browser, _
                "MPServer", s.mfserver, "Command", s.command, "Icon", s.icon, "AutoConnect", YesIf(s.autoconnect), "Reconnect", s.reconnect, _
                "Encryption", s.encryption, "Colors", s.colors, "FullScreen", YesIf(s.fullscreen), "Resolution", s.resolution, _
                "HttpBrowsing", s.linuxhttpbrowsing, "Username", s.username, "Password", s.password, "DomainName", s.domain, _
                "Directory", s.directory, "Alternate", YesIf(s.alternate), "Ping", YesIf(s.ping), "Sound", YesIf(s.sound), _
                "NoReducer", YesIf(s.reducer), "LowBand", YesIf(s.bandwidth), "StartMenu", OneIf(s.showmenu), "Desktop", OneIf(s.showdesktop), _
                "Desktop.ConnectionMenuTitle", s.startmenutitel, "LocalCopy", YesIf(s.localcopy))
        Next
        ' The reader finds drives, comports and lptports only in lowercase at the start of the line.
        For Each s As GlobalVar.rdp In globallrdpArray
            sec = sec & Block("RDP", "Description", s.description, "Host", s.host, "Command", s.command, "Icon", s.icon, _
                "AutoConnect", YesIf(s.lxautoconnect), "Reconnect", s.reconnect, "Encryption", IIf(s.encryption, "none", ""), "Colors", s.colors, _
                "FullScreen", YesIf(s.fullscreen), "Resolution", s.resolution, "Username", s.username, "Password", s.password, _
                "DomainName", s.domain, "Directory", s.directory, "Ping", YesIf(s.ping), "Sound", YesIf(s.sound), "LowBand", YesIf(s.bandwidth), _
                "drives", (s.drives & "," & s.device & "," & s.basedir).TrimEnd(","c), "comports", (s.comport & "=" & s.comdevice).TrimEnd("="c), _
                "lptports", (s.lptport & "=" & s.lptdevice).TrimEnd("="c), "Protocol", s.protocol, "StartMenu", OneIf(s.showmenu), _
                "Desktop", OneIf(s.showdesktop), "Desktop.ConnectionMenuTitle", s.startmenutitel, "LocalCopy", YesIf(s.localcopy))
        Next
        For Each s As GlobalVar.fire In globallfireArray
            sec = sec & Block("Firefox", "Description", s.description, "URL", s.URL, "Mode", s.mode, "Resolution", s.resolution, _
                "Browser.PrefsURL", s.browserprefsurl, "Icon", s.icon, "AutoConnect", YesIf(s.autoconnect), "StartMenu", OneIf(s.showmenu), _
                "Desktop", OneIf(s.showdesktop), "Desktop.ConnectionMenuTitle", s.startmenutitel, "LocalCopy", YesIf(s.localcopy))
        Next
        For Each s As GlobalVar.tec In globalltecArray
            sec = sec & Block("TEC", "Description", s.description, "Host", s.host, "Command", s.command, "Icon", s.icon, _
                "AutoConnect", YesIf(s.autoconnect), "Reconnect", s.reconnect, "FileName", s.filename, "FilePath", s.filepath, _
                "Terminal", s.terminaltype, "TermName", s.terminalname, "ScriptName", s.scriptname, "Phone", s.phone, "Port", s.port, _
                "Echo", OneIf(s.echo), "Ping", YesIf(s.ping), "Resolution", s.resolution, _
                "UIConfig", Mid(IIf(s.uimenu, ",menu", "") & IIf(s.uitoolbar, ",toolbar", "") & IIf(s.uistatus, ",status", "") & IIf(s.uibuttons, ",buttons", ""), 2), _
                "StartMenu", OneIf(s.showmenu), "Desktop", OneIf(s.showdesktop), "Desktop.ConnectionMenuTitle", s.startmenutitel, _
                "LocalCopy", YesIf(s.localcopy))
        Next
        For Each s As GlobalVar.ssh In globallsshArray
            sec = sec & Block("SSH", "Description", s.description, "Host", s.host, "Username", s.username, "Command", s.command, _
                "FileName", s.filename, "Type", s.type, "Icon", s.icon, "AutoConnect", YesIf(s.autoconnect), "Ping", YesIf(s.ping), _
                "StartMenu", OneIf(s.showmenu), "Desktop", OneIf(s.showdesktop), "Desktop.ConnectionMenuTitle", s.startmenutitel, _
                "LocalCopy", YesIf(s.localcopy))
        Next
        ' The XDMCP options are words after the host; "Mode=Chooser" gives the reader its word mode.
        For Each s As GlobalVar.xdmcp In globallxdmcpArray
            sec = sec & Block("XDMCP", "Description", s.description, _
                "Host", s.host & IIf(s.indirect, " Indirect", "") & IIf(s.broadcast, " Broadcast", "") & IIf(s.chooser, " Mode=Chooser", ""), _
                "Resolution", s.resolution, "Colors", s.colors, "FullScreen", YesIf(s.fullscreen), "Program", s.program, "Reconnect", s.reconnect, _
                "Icon", s.icon, "Ping", YesIf(s.ping), "AutoConnect", YesIf(s.autoconnect), "StartMenu", OneIf(s.showmenu), _
                "Desktop", OneIf(s.showdesktop), "Desktop.ConnectionMenuTitle", s.startmenutitel, "LocalCopy", YesIf(s.localcopy))
        Next
        For Each s As GlobalVar.vnc In globallvncArray
            sec = sec & Block("VNC_Viewer", "Description", s.description, "Host", s.host, "Password", s.password, "Colors", s.colors, _
                "Display", YesIf(s.display = "True"), "FullScreen", YesIf(s.fullscreen), "AutoConnect", YesIf(s.autoconnect), _
                "LocalCopy", YesIf(s.localcopy))
        Next
        For Each s As GlobalVar.nx In globallnxArray
            sec = sec & Block("NX", "Description", s.description, "Host", s.host, "Username", s.username, _
                "AutoConnect", YesIf(s.autoconnect), "Ping", YesIf(s.ping), "LocalCopy", YesIf(s.localcopy))
        Next
        ini = ini & Banner("Sessions", sec)

        filenumber = FreeFile()
        FileOpen(filenumber, ausgabe, OpenMode.Output, OpenAccess.Write, OpenShare.LockWrite)
        Print(filenumber, ini)
        FileClose(filenumber)

        ' With displayconf only the working file is wanted (Display configured file reads it). An
        ' existing wlx.ini is replaced (the copy with Windows' dialogs fails under Mono).
        If displayconf = False Then
            My.Computer.FileSystem.CopyFile(ausgabe, ausgabepfad, True)
            My.Computer.FileSystem.DeleteFile(ausgabe)
            If GlobalVar.guilanguage = "en-US" Then : MessageBox.Show("The file wlx.ini was successfully created in folder " & filepath, "Save") : End If
            If GlobalVar.guilanguage = "de" Then : MessageBox.Show("Die Datei wlx.ini wurde erfolgreich im Ordner " & filepath & " gespeichert", "Speichern") : End If
        End If
    End Sub

    ''' <summary>
    ''' One line of the "Name=value" pairs whose value is set, separated by spaces (names and values
    ''' alternate in the arguments), or "" when none is set. Values are not quoted: the reader
    ''' turns quotes into NUL characters (Replace with Nothing), and it takes a value with spaces
    ''' as it is.
    ''' </summary>
    Private Function Keys(ByVal ParamArray namesAndValues() As String) As String
        Dim pairs As String = ""
        For k As Integer = 0 To namesAndValues.Length - 2 Step 2
            If namesAndValues(k + 1) <> "" Then
                pairs = pairs & " " & namesAndValues(k) & "=" & namesAndValues(k + 1)
            End If
        Next
        If pairs = "" Then
            Return ""
        End If
        Return pairs.Substring(1) & vbCrLf
    End Function

    ''' <summary>
    ''' A session block: "Connect=kind \", one "Name=value \" line for each value that is set, the
    ''' last without the backslash, then an empty line.
    ''' </summary>
    Private Function Block(ByVal kind As String, ByVal ParamArray namesAndValues() As String) As String
        Dim lines As String = "Connect=" & kind
        For k As Integer = 0 To namesAndValues.Length - 2 Step 2
            If namesAndValues(k + 1) <> "" Then
                lines = lines & " \" & vbCrLf & namesAndValues(k) & "=" & namesAndValues(k + 1)
            End If
        Next
        Return lines & vbCrLf & vbCrLf
    End Function

    ''' <summary>
    ''' A section banner (a comment for the reader) over its lines, or "" when it has none.
    ''' </summary>
    Private Function Banner(ByVal title As String, ByVal lines As String) As String
        If lines = "" Then
            Return ""
        End If
        Return vbCrLf & ";*************************************************************" & vbCrLf _
            & ";*" & title.PadLeft((59 + title.Length) \ 2).PadRight(59) & "*" & vbCrLf _
            & ";*************************************************************" & vbCrLf & vbCrLf & lines
    End Function

    Private Function YesIf(ByVal flag As Boolean) As String
        Return IIf(flag, "yes", "")
    End Function

    Private Function OneIf(ByVal flag As Boolean) As String
        Return IIf(flag, "1", "")
    End Function

    ''' <summary>
    ''' The number that the reader turns back into this entry: its place in labels, from 0; "" for
    ''' an entry that is not there (nothing chosen).
    ''' </summary>
    Private Function Code(ByVal entry As String, ByVal ParamArray labels() As String) As String
        If System.Array.IndexOf(labels, entry) < 0 Then
            Return ""
        End If
        Return System.Array.IndexOf(labels, entry).ToString
    End Function

    Private Function BootLetter(ByVal drive As String) As String
        Select Case drive
            Case "Hard Disk" : Return "H"
            Case "USB" : Return "U"
            Case "PXE-LAN" : Return "P"
        End Select
        Return "N"
    End Function

    ''' <summary>
    ''' Start or end of daylight saving as the reader reads it: month, week and weekday, two digits
    ''' each ("Mar", "Last", "Sun" give 030507); "" unless all three are chosen.
    ''' </summary>
    Private Function DstDate(ByVal month As String, ByVal week As String, ByVal day As String) As String
        Dim mm As Integer = System.Array.IndexOf(New String() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dez"}, month) + 1
        Dim ww As Integer = System.Array.IndexOf(New String() {"1st", "2nd", "3rd", "4th", "Last"}, week) + 1
        Dim dd As Integer = System.Array.IndexOf(New String() {"Mon", "Tue", "Wed", "Thu", "Fri", "Sat", "Sun"}, day) + 1
        If mm = 0 Or ww = 0 Or dd = 0 Then
            Return ""
        End If
        Return mm.ToString("00") & ww.ToString("00") & dd.ToString("00")
    End Function

    ''' <summary>
    ''' The keyboard codes that the reader compares (after lowercasing) for each keyboard name.
    ''' </summary>
    Private Function KeyboardCode(ByVal name As String) As String
        Select Case name
            Case "Belgian" : Return "be"
            Case "Brazilian" : Return "br"
            Case "Bulgarian" : Return "bg,us"
            Case "Canadian Multilingual" : Return "ca_enhanced"
            Case "Croatian" : Return "hr"
            Case "Czechoslovakian" : Return "cz_qwerty"
            Case "Czechoslovakian (qwertz)" : Return "cz,us"
            Case "Danish" : Return "dk"
            Case "Dutch" : Return "nl"
            Case "Dvork" : Return "dvork"
            Case "Estonian" : Return "ee"
            Case "Finnish" : Return "fi"
            Case "French" : Return "fr"
            Case "French Canadian" : Return "ca_fr"
            Case "German" : Return "de"
            Case "Greek" : Return "gr,us"
            Case "Hungarian" : Return "hu"
            Case "Italian" : Return "it"
            Case "Japanese" : Return "jp"
            Case "Latin American" : Return "latam"
            Case "Norwegian" : Return "no"
            Case "Polish Programmers" : Return "pl"
            Case "Polish" : Return "pl2"
            Case "Portuguese" : Return "pt"
            Case "Romanian" : Return "ro"
            Case "Russian" : Return "ru, us"
            Case "Slovakian" : Return "sk_qwerty"
            Case "Slovenian" : Return "si"
            Case "Spanish" : Return "es"
            Case "Swedish" : Return "se"
            Case "Swiss French" : Return "fr_CH"
            Case "Swiss German" : Return "de_CH"
            Case "Turkish F" : Return "tr_f"
            Case "Turkish Q" : Return "tr"
            Case "United Kingdom" : Return "gb"
            Case "United Stated English" : Return "us"
            Case "United States International" : Return "us_intl"
            Case "IBM 122-key Keyboard" : Return "ibm122"
        End Select
        Return ""
    End Function

    Private Function LanguageCode(ByVal name As String) As String
        Select Case name
            Case "Swiss German" : Return "de_CH.UTF-8"
            Case "German" : Return "de_DE.UTF-8"
            Case "English, Great Britain" : Return "en_GB.UTF-8"
            Case "English, United States" : Return "en_US.UTF-8"
            Case "Spanish Spain" : Return "es_ES.UTF-8"
            Case "French Canadian" : Return "fr_CA.UTF-8"
            Case "French" : Return "fr_FR.UTF-8"
            Case "Swiss Italian" : Return "it_CH.UTF-8"
            Case "Italian" : Return "it_IT.UTF-8"
            Case "Dutch" : Return "nl_NL.UTF-8"
            Case "Turkish" : Return "tr_TR.UTF-8"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' The time zone codes that the reader maps to each zone; "GMT + 9:00" gives GMT+09.
    ''' </summary>
    Private Function TimeZoneCode(ByVal zone As String) As String
        Select Case zone
            Case "Newfoundland" : Return "Newfoundland"
            Case "Atlantic" : Return "AWST"
            Case "Northern Territory" : Return "ACST"
            Case "South Australian" : Return "ACDT"
            Case "Queensland" : Return "AEST"
            Case "New South Wales,Victoria,Tasmania" : Return "AEDT"
            Case "Eastern" : Return "EST5EDT"
            Case "Central" : Return "CST6CDT"
            Case "Mountain" : Return "MST7MDT"
            Case "Pacific" : Return "PST8PDT"
            Case "Indiana" : Return "EST"
            Case "Arizona" : Return "MST"
            Case "Alaska" : Return "Alaska"
            Case "Aleutian" : Return "Aleutian"
            Case "Hawaii" : Return "HST"
            Case "GMT" : Return "GMT"
            Case "Great Britain" : Return "GB"
            Case "Western European" : Return "WET"
            Case "Central European" : Return "CET"
            Case "Eastern European" : Return "EET"
            Case "Kabul" : Return "Kabul"
            Case "UCT" : Return "UCT"
        End Select
        If zone Like "GMT [+-] *:00" Then
            Return "GMT" & Mid(zone, 5, 1) & CInt(Mid(zone, 7, Len(zone) - 9)).ToString("00")
        End If
        Return ""
    End Function

    '*************************************************************** New
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ClearAll()
    End Sub

    ''' <summary>
    ''' Asks through Clear_all (unless opendialog), then, when newconfig was set by its Yes, empties
    ''' every control, the fields behind them, the eight session lists and arrays and their
    ''' counters, as Viance's ClearAll does.
    ''' </summary>
    Private Sub ClearAll()
        If opendialog = False Then
            Dim c As New Clear_all()
            c.ShowDialog()
            c = Nothing
        End If
        If newconfig = True Then
            ' newconfig keeps the handlers from filling in defaults while the controls are emptied.
            ClearControls(Me)
            ' ComboBox32's handler puts bitmap.xpm into an empty wallpaper box whatever newconfig is.
            TextBox35.Text = ""
            ListView1.Items.Clear() : ListView2.Items.Clear() : ListView3.Items.Clear() : ListView4.Items.Clear()
            ListView5.Items.Clear() : ListView6.Items.Clear() : ListView7.Items.Clear() : ListView8.Items.Clear()
            globallicaArray.Clear() : globallrdpArray.Clear() : globallfireArray.Clear() : globalltecArray.Clear()
            globallsshArray.Clear() : globallxdmcpArray.Clear() : globallvncArray.Clear() : globallnxArray.Clear()
            licasessioncounter = 1 : lrdpsessioncounter = 1 : lffsessioncounter = 1 : ltecsessioncounter = 1
            lsshsessioncounter = 1 : lxdmcpsessioncounter = 1 : lvncsessioncounter = 1 : lnxsessioncounter = 1
            linux_ica_index = 0 : linux_rdp_index = 0 : linux_firefox_index = 0 : linux_tec_index = 0
            linux_ssh_index = 0 : linux_xdmcp_index = 0 : linux_vnc_index = 0 : linux_nx_index = 0
            ' No session comes from an opened file any more (the Browser dialog counts only while
            ' linux_ff_open is False).
            linux_ica_open = False : linux_rdp_open = False : linux_ff_open = False : linux_tec_open = False
            linux_ssh_open = False : linux_xdmcp_open = False : linux_vnc_open = False : linux_nx_open = False
            '******************************clear variables
            filepath = "" : fileserver = "" : rootpath = "" : autoload = "" : WDM = ""
            firmwareserver = "" : firmwarerootpath = "" : firmwareusername = "" : firmwarepassword = ""
            privilege = "" : desktoptaskbar = "" : shutdowncounter = ""
            firstbootdrive = "" : secondbootdrive = "" : thirdbootdrive = ""
            keyboard = "" : Language = "" : mousespeed = "" : mouseswap = "" : repeatdelay = "" : repeatrate = ""
            serial = "" : baud = "" : parity = "" : ser_stop = "" : ser_size = "" : flow = ""
            beepvolume = "" : beeppitch = "" : beepduration = "" : community = "" : snmprights = "" : homepage = ""
            resolution = "" : deskcolor = "" : desktop = "" : desk_layout = "" : desktopmode = "" : desktopcolordepth = ""
            bootsplashscreen = "" : screensaver = "" : lock_term = "" : scr_type = "" : scr_image = ""
            dualmode = "" : dualprimaryscreen = "" : dualprimaryresolution = "" : dualprimaryrefresh = ""
            dualsecondaryresolution = "" : dualsecondaryrefresh = ""
            timeserver = "" : timeformat = "" : TimeZone = "" : TimeZoneName = "" : DaylightName = ""
            Startmm = "" : Startww = "" : Startdd = "" : Endmm = "" : Endww = "" : Enddd = ""
            ethernetspeed = "" : MTUsize = "" : xfontserver = "" : addtoetc = "" : signon = ""
            defaultuser = "" : defaultpassword = "" : autologin = "" : vncpwd = ""
            msdomain = "" : msserver = "" : msbackupserver = "" : ldapserver = "" : ldapdcdomain = ""
            printertyp = "" : printerport = "" : printername = "" : printerid = ""
            lpdprintername = "" : lpdhosts = "" : lpdqueue = "" : lpdprinterid = "" : jdhost = "" : jdname = "" : jdprinterid = ""
            smbhost = "" : smbsharename = "" : smbprintername = "" : smbuser = "" : smbpassword = "" : smbdomain = "" : smbprinterid = ""
            ' The reader reads the SMB share only while smbset is False.
            smbset = False
            wirelessdevice = "" : mode = "" : ssid = "" : channel = "" : wepkey = ""
            wepkey1 = "" : wepkey2 = "" : wepkey3 = "" : wepkey4 = "" : wirelesskeytype = "" : wirelesskeysize = ""
            wirelessauth = "" : wirelessauthmode = "" : wirelesspskkey = "" : wirelesseapmethod = "" : wirelessident = ""
            wirelesspass = "" : wirelesscacert = "" : wirelessclientcert = "" : wirelesskeyfile = "" : wirelesskeypass = ""
            icabrowsing = "" : httpbrowsing = "" : pnliteserver = "" : mpserver = "" : icadomainlist = "" : overscrolling = ""
            icaproxy = "" : icaproxytype = "" : icadrives = "" : icadevice = "" : icareadwrite = "" : icabasedir = ""
            icacomport = "" : icacomdevice = ""
            hotkey1 = "" : hotkey1a = "" : hotkey2 = "" : hotkey2a = "" : hotkey3 = "" : hotkey3a = ""
            hotkey4 = "" : hotkey4a = "" : hotkey5 = "" : hotkey5a = "" : hotkey6 = "" : hotkey6a = ""
            hotkey7 = "" : hotkey7a = "" : hotkey8 = "" : hotkey8a = "" : hotkey9 = "" : hotkey9a = ""
            hotkey10 = "" : hotkey10a = "" : hotkey11 = "" : hotkey11a = "" : hotkey12 = "" : hotkey12a = ""
            hotkey13 = "" : hotkey13a = "" : hotkey14 = "" : hotkey14a = "" : hotkey15 = "" : hotkey15a = ""
            hotkeyenable = False
            displayconf = False
        End If
        ' Always reset, so the next New asks again.
        newconfig = False
    End Sub

    ''' <summary>
    ''' Empties the text boxes and combo boxes, unticks the check boxes and sets the number boxes to
    ''' their minimum, in parent and every control inside it.
    ''' </summary>
    Private Sub ClearControls(ByVal parent As Control)
        For Each ctl As Control In parent.Controls
            If TypeOf ctl Is TextBox Then
                ctl.Text = ""
            ElseIf TypeOf ctl Is ComboBox Then
                CType(ctl, ComboBox).SelectedIndex = -1
                ctl.Text = ""
            ElseIf TypeOf ctl Is CheckBox Then
                CType(ctl, CheckBox).Checked = False
            ElseIf TypeOf ctl Is NumericUpDown Then
                CType(ctl, NumericUpDown).Value = CType(ctl, NumericUpDown).Minimum
            End If
            ClearControls(ctl)
        Next
    End Sub

    '*************************************************************** View
    Private Sub DisplayLoadedFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayLoadedFileToolStripMenuItem.Click
        If readfile = True Then
            Dim sr As New System.IO.StreamReader(OpenFileDialog1.FileName)
            Dim content As String
            content = sr.ReadToEnd
            sr.Close()
            Dim displayread As New Display_opened_file(content)
            displayread.ShowDialog()
        Else
            ' Only "en-US" and "de" get a message; any other language value shows nothing.
            If GlobalVar.guilanguage = "en-US" Then
                MessageBox.Show("No file has been opened")
            End If
            If GlobalVar.guilanguage = "de" Then
                MessageBox.Show("Es wurde keine Datei geöffnet")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Generates into the working file only (displayconf) and shows it.
    ''' </summary>
    Private Sub DisplayConfiguredFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayConfiguredFileToolStripMenuItem.Click
        displayconf = True
        GlobalVar.displaywlx = True

        generate()
        Dim sr As New System.IO.StreamReader(ausgabe)
        Dim content As String
        content = sr.ReadToEnd
        sr.Close()

        Dim displaygen As New Display_configured_file(content)
        displaygen.ShowDialog()

        displayconf = False
        GlobalVar.displaywlx = False
    End Sub
End Class
