Partial Public Class Linuxv7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes wlx.ini from the values set in the form and the nine session lists. Each key is
    ''' written in the form that LinuxV7_Read (Linuxv7.6.vb) parses, and only when it is set: a key
    ''' alone on its line, or several space-separated pairs on one line where the reader takes them
    ''' so (serial port, printers, wireless, screen saver). Each session is a block that starts
    ''' with Connect=&lt;type&gt; \, has one Key=value \ line a setting and ends with a line without
    ''' the backslash; an empty line follows every block. Everything goes into a working file in
    ''' TEMP (or TMP, or c:), which is copied into filepath unless displayconf asks only for the
    ''' working file.
    ''' </summary>
    Private Sub generate()
        version = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & ".0" & My.Application.Info.Version.Revision

        ' An empty target folder falls back to the root of drive C, as in the other editors.
        If filepath = "" Then
            filepath = "c:\"
        End If
        ausgabepfad = filepath & "\wlx.ini"

        ' System.Environment returns Nothing for a variable that is not set, where
        ' My.Application.GetEnvironmentVariable throws; so the fallback to drive C is reached.
        ausgabe = System.Environment.GetEnvironmentVariable("TEMP")
        If ausgabe = "" Then : ausgabe = System.Environment.GetEnvironmentVariable("TMP") : End If
        If ausgabe = "" Then : ausgabe = "c:" : End If
        ausgabe = ausgabe & "\wlxtemp.ini"

        ' Each section is collected first, every line led by a line break; a section with no line
        ' gets no banner.
        Dim cont As String = " \" & vbCrLf
        Dim sec As String
        Dim pairs As String
        Dim block As String
        Dim filenumber As Integer = FreeFile()
        ' Output starts the working file anew, also over one left by Display generated file.
        FileOpen(filenumber, ausgabe, OpenMode.Output, OpenAccess.Write, OpenShare.LockWrite)
        Print(filenumber, "") : PrintLine(filenumber)
        Print(filenumber, ";*************************************************************") : PrintLine(filenumber)
        Print(filenumber, ";*                                                           *") : PrintLine(filenumber)
        Print(filenumber, ";*          This wlx.ini file was generated with the         *") : PrintLine(filenumber)
        Print(filenumber, ";*             Configuration File Generator " & version & "           *") : PrintLine(filenumber)
        Print(filenumber, ";*              Copyright by Taylor Samplewriter             *") : PrintLine(filenumber)
        Print(filenumber, ";*                                                           *") : PrintLine(filenumber)
        Print(filenumber, ";*                http://www.configtool.example              *") : PrintLine(filenumber)
        Print(filenumber, ";*                                                           *") : PrintLine(filenumber)
        Print(filenumber, ";*************************************************************") : PrintLine(filenumber)

        '*************************** General 1
        sec = ""
        AddKey(sec, vbCrLf, "FileServer", fileserver)
        AddKey(sec, vbCrLf, "RootPath", rootpath)
        AddKey(sec, vbCrLf, "InifileSource", INIsource)
        AddKey(sec, vbCrLf, "BiosCmosImages", bios_cmos_image)
        AddKey(sec, vbCrLf, "RapportServer", WDM)
        AddKey(sec, vbCrLf, "RapportSecurePort", wdmsecureport)
        AddKey(sec, vbCrLf, "EnableLocal", If(CheckBox15.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "EnableGKey", If(CheckBox13.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "EnableNMApplet", If(CheckBox17.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "Update.Mode", updatemode)
        AddKey(sec, vbCrLf, "Update.Preserve_changes", If(CheckBox24.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "PowerButtonAction", PwrAction)
        AddKey(sec, vbCrLf, "Privilege", privilege)
        AddKey(sec, vbCrLf, "LockDown", If(CheckBox32.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "AutoSignoff", If(CheckBox7.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "ShutdownCounter", shutdowncounter)
        AddKey(sec, vbCrLf, "AutoPower", If(CheckBox14.Checked, "yes", ""))
        ' One letter a boot device, in the order of the three boxes; the reader needs all three,
        ' so an empty second or third device is written as N (None).
        If firstbootdrive <> "" Then
            AddKey(sec, vbCrLf, "Bootorder", BootLetter(firstbootdrive) & BootLetter(secondbootdrive) & BootLetter(thirdbootdrive))
        End If
        WriteSection(filenumber, "General 1", sec)

        '*************************** General 2
        sec = ""
        AddKey(sec, vbCrLf, "Keyboard", KeyboardCode(keyboard))
        ' Locales as the reader compares them after lowercasing.
        Select Case Language
            Case "Swiss German" : AddKey(sec, vbCrLf, "Language", "de_CH.UTF-8")
            Case "German" : AddKey(sec, vbCrLf, "Language", "de_DE.UTF-8")
            Case "English, Great Britain" : AddKey(sec, vbCrLf, "Language", "en_GB.UTF-8")
            Case "English, United States" : AddKey(sec, vbCrLf, "Language", "en_US.UTF-8")
            Case "Spanish Spain" : AddKey(sec, vbCrLf, "Language", "es_ES.UTF-8")
            Case "French Canadian" : AddKey(sec, vbCrLf, "Language", "fr_CA.UTF-8")
            Case "French" : AddKey(sec, vbCrLf, "Language", "fr_FR.UTF-8")
            Case "Swiss Italian" : AddKey(sec, vbCrLf, "Language", "it_CH.UTF-8")
            Case "Italian" : AddKey(sec, vbCrLf, "Language", "it_IT.UTF-8")
            Case "Dutch" : AddKey(sec, vbCrLf, "Language", "nl_NL.UTF-8")
            Case "Turkish" : AddKey(sec, vbCrLf, "Language", "tr_TR.UTF-8")
        End Select
        ' The labels map to the numbers the reader turns back into them.
        Select Case mousespeed
            Case "Slow" : AddKey(sec, vbCrLf, "MouseSpeed", "0")
            Case "Medium (Default)" : AddKey(sec, vbCrLf, "MouseSpeed", "1")
            Case "Fast" : AddKey(sec, vbCrLf, "MouseSpeed", "2")
        End Select
        Select Case mouseswap
            Case "No" : AddKey(sec, vbCrLf, "MouseSwap", "0")
            Case "Yes" : AddKey(sec, vbCrLf, "MouseSwap", "1")
        End Select
        Select Case repeatdelay
            Case "1/5" : AddKey(sec, vbCrLf, "RepeatDelay", "0")
            Case "1/4" : AddKey(sec, vbCrLf, "RepeatDelay", "1")
            Case "1/3 (default)" : AddKey(sec, vbCrLf, "RepeatDelay", "2")
            Case "1/2" : AddKey(sec, vbCrLf, "RepeatDelay", "3")
            Case "3/4" : AddKey(sec, vbCrLf, "RepeatDelay", "4")
            Case "1" : AddKey(sec, vbCrLf, "RepeatDelay", "5")
            Case "2" : AddKey(sec, vbCrLf, "RepeatDelay", "6")
            Case "No Repeat" : AddKey(sec, vbCrLf, "RepeatDelay", "7")
        End Select
        Select Case repeatrate
            Case "Slow" : AddKey(sec, vbCrLf, "RepeatRate", "0")
            Case "Medium (Default)" : AddKey(sec, vbCrLf, "RepeatRate", "1")
            Case "Fast" : AddKey(sec, vbCrLf, "RepeatRate", "2")
        End Select
        AddKey(sec, vbCrLf, "MouseLocate", If(CheckBox8.Checked, "yes", ""))
        If banner <> "" Then
            sec = sec & vbCrLf & "EnableBanner=yes BannerMsg=" & banner
        End If
        ' The serial settings share the Serial= line.
        If serial <> "" Then
            pairs = "Serial=" & serial
            AddKey(pairs, " ", "Baud", baud)
            AddKey(pairs, " ", "Parity", parity)
            AddKey(pairs, " ", "Stop", ser_stop)
            AddKey(pairs, " ", "Size", ser_size)
            AddKey(pairs, " ", "Flow", flow)
            sec = sec & vbCrLf & pairs
        End If
        AddKey(sec, vbCrLf, "BeepVolume", beepvolume)
        AddKey(sec, vbCrLf, "BeepDuration", beepduration)
        AddKey(sec, vbCrLf, "BeepPitch", beeppitch)
        AddKey(sec, vbCrLf, "AudioVolume", audiovolume)
        AddKey(sec, vbCrLf, "AudioMute", If(CheckBox12.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "MicVolume", micvol)
        AddKey(sec, vbCrLf, "MicMute", If(CheckBox18.Checked, "yes", ""))
        WriteSection(filenumber, "General 2", sec)

        '*************************** General 3
        sec = ""
        AddKey(sec, vbCrLf, "TCXUSBVirtualize", If(CheckBox23.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "TCXLicenseKeys", tcxlic)
        AddKey(sec, vbCrLf, "NewAddons", AddAddon)
        AddKey(sec, vbCrLf, "RemoveAddons", RemAddon)
        AddKey(sec, vbCrLf, "Include", include)
        AddKey(sec, vbCrLf, "VDAPort", vdaport)
        If importcert <> "" Then
            sec = sec & vbCrLf & "ImportCert=yes Certs=" & importcert
        End If
        WriteSection(filenumber, "General 3", sec)

        '*************************** Display
        sec = ""
        ' Words 1 and 2 are monitor 1's orientation and resolution, words 4 and 5 monitor 2's and
        ' word 6 the position of monitor 2; the reader skips words 0 and 3, the monitor names.
        If resolution <> "" Then
            pairs = "DisplaySettings=MON1 " & orientmon1 & " " & resolution
            If resolutionmon2 <> "" Then
                pairs = pairs & " ; MON2 " & orientmon2 & " " & resolutionmon2
                If mon_position <> "" Then
                    pairs = pairs & " " & mon_position
                End If
            End If
            sec = sec & vbCrLf & pairs
        End If
        Select Case desktopcolordepth
            Case "8 bit" : AddKey(sec, vbCrLf, "DesktopColorDepth", "8")
            Case "16 bit" : AddKey(sec, vbCrLf, "DesktopColorDepth", "16")
            Case "24 bit" : AddKey(sec, vbCrLf, "DesktopColorDepth", "24")
        End Select
        Select Case desktopmode
            Case "CE Mode" : AddKey(sec, vbCrLf, "DesktopMode", "ce")
            Case "Normal Desktop Mode" : AddKey(sec, vbCrLf, "DesktopMode", "dt")
        End Select
        AddKey(sec, vbCrLf, "BootSplash", bootsplashscreen)
        ' One colour alone, or both colours with the shading between them: the reader takes one
        ' word or three.
        If deskcolor <> "" Then
            If deskcolor2 <> "" And shading <> "" Then
                AddKey(sec, vbCrLf, "DeskColor", Chr(34) & deskcolor & " " & shading & " " & deskcolor2 & Chr(34))
            Else
                AddKey(sec, vbCrLf, "DeskColor", deskcolor)
            End If
        End If
        AddKey(sec, vbCrLf, "Desktop", desktop)
        AddKey(sec, vbCrLf, "Layout", desk_layout)
        AddKey(sec, vbCrLf, "Opacity", DeskOpacity)
        AddKey(sec, vbCrLf, "DesktopTaskbar", desktaskbar)
        AddKey(sec, vbCrLf, "AutoHide", If(CheckBox2.Checked, "yes", ""))
        pairs = ""
        AddKey(pairs, " ", "ScreenSaver", screensaver)
        AddKey(pairs, " ", "LockTerminal", If(CheckBox20.Checked, "yes", ""))
        AddKey(pairs, " ", "SoftSaver", If(CheckBox21.Checked, "yes", ""))
        AddKey(pairs, " ", "LogoutButton", If(CheckBox1.Checked, "yes", ""))
        AddKey(pairs, " ", "Type", scrsv_type)
        AddKey(pairs, " ", "CycleDelay", scrsv_cycle)
        If pairs <> "" Then
            sec = sec & vbCrLf & pairs.Trim
        End If
        WriteSection(filenumber, "Display", sec)

        '*************************** Time
        sec = ""
        AddKey(sec, vbCrLf, "TimeServer", timeserver)
        If timeformat <> "" Then
            AddKey(sec, vbCrLf, "TimeFormat", Chr(34) & timeformat & Chr(34))
        End If
        ' Area, region and city joined by slashes; the region only with an area, the city only
        ' with a region.
        If TimeZone <> "" Then
            TimeZoneStr = TimeZone
            If TimeZoneRegion <> "" Then
                TimeZoneStr = TimeZoneStr & "/" & TimeZoneRegion
                If TimeZoneCity <> "" Then
                    TimeZoneStr = TimeZoneStr & "/" & TimeZoneCity
                End If
            End If
            sec = sec & vbCrLf & "TimeZone=" & Chr(34) & TimeZoneStr & Chr(34) & " ManualOverride=1"
        End If
        WriteSection(filenumber, "Time", sec)

        '*************************** Network
        sec = ""
        AddKey(sec, vbCrLf, "Network.eth0.MTU", MTUsize)
        AddKey(sec, vbCrLf, "EthernetSpeed", ethernetspeed)
        AddKey(sec, vbCrLf, "TerminalName", terminalname)
        AddKey(sec, vbCrLf, "EnableVDA", If(CheckBox26.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "PermitSSHRootLogin", If(CheckBox19.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "XFontServers", xfontserver)
        AddKey(sec, vbCrLf, "AddToEtcHosts", addtoetc)
        ' Login
        AddKey(sec, vbCrLf, "SignOn", signon)
        AddKey(sec, vbCrLf, "Autologin_Countdown", Autologin_Countdown)
        AddKey(sec, vbCrLf, "DefaultUser", defaultuser)
        AddKey(sec, vbCrLf, "DefaultUser", If(CheckBox221.Checked, "use_last_logon", ""))
        AddKey(sec, vbCrLf, "DefaultUser", If(CheckBox220.Checked, "use_blank_logon", ""))
        AddKey(sec, vbCrLf, "DefaultPassword", defaultpassword)
        AddKey(sec, vbCrLf, "DomainList", icadomainlist)
        AddKey(sec, vbCrLf, "DisableDomain", If(CheckBox4.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "ChangeAdminPassword", changeadmin)
        AddKey(sec, vbCrLf, "ChangeGuestPassword", changeguest)
        AddKey(sec, vbCrLf, "ChangeRootPassword", changeroot)
        AddKey(sec, vbCrLf, "ChangeThinUserPassword", changethinuser)
        ' VNC server
        AddKey(sec, vbCrLf, "DisableVNC", If(CheckBox10.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "UsePasswd", If(CheckBox6.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "VncPasswd", vncpwd)
        AddKey(sec, vbCrLf, "VncPrompt", If(CheckBox16.Checked, "yes", ""))
        WriteSection(filenumber, "Network", sec)

        '*************************** Printing
        sec = ""
        ' Printer= must be the first pair of a printer line: the reader takes the printer type
        ' from it for the pairs after it.
        If printerport <> "" Then
            pairs = "Printer=" & printerport
            AddKey(pairs, " ", "Name", printername)
            AddKey(pairs, " ", "ModelID", printerid)
            AddKey(pairs, " ", "Enable", If(CheckBox28.Checked, "yes", ""))
            AddKey(pairs, " ", "EnableLPD", If(CheckBox29.Checked, "yes", ""))
            sec = sec & vbCrLf & pairs
        End If
        If CheckBox37.Checked = True Then
            pairs = "Printer=LPD"
            AddKey(pairs, " ", "Name", lpdprintername)
            AddKey(pairs, " ", "Host", lpdhosts)
            AddKey(pairs, " ", "Queue", lpdqueue)
            AddKey(pairs, " ", "ModelID", lpdprinterid)
            AddKey(pairs, " ", "Enable", If(CheckBox27.Checked, "yes", ""))
            AddKey(pairs, " ", "EnableLPD", If(CheckBox5.Checked, "yes", ""))
            sec = sec & vbCrLf & pairs
        End If
        If jdhost <> "" Then
            pairs = "JetDirectPrinter=" & jdhost
            AddKey(pairs, " ", "Name", jdname)
            AddKey(pairs, " ", "ModelID", jdprinterid)
            AddKey(pairs, " ", "Enable", If(CheckBox91.Checked, "yes", ""))
            AddKey(pairs, " ", "EnableLPD", If(CheckBox22.Checked, "yes", ""))
            sec = sec & vbCrLf & pairs
        End If
        If smbhost <> "" And smbsharename <> "" Then
            pairs = "Printer=SMBPrinter"
            AddKey(pairs, " ", "SMBPrinter", "//" & smbhost & "/" & smbsharename)
            AddKey(pairs, " ", "Name", smbprintername)
            AddKey(pairs, " ", "UserName", smbuser)
            AddKey(pairs, " ", "Password", smbpassword)
            AddKey(pairs, " ", "Domain", smbdomain)
            AddKey(pairs, " ", "Enable", If(CheckBox36.Checked, "yes", ""))
            sec = sec & vbCrLf & pairs
        End If
        ' The reader takes the class from the second item of the comma list; the form has no
        ' field for the first.
        If tpclass <> "" Then
            AddKey(sec, vbCrLf, "ThinPrintClass", "," & tpclass)
        End If
        WriteSection(filenumber, "Printing", sec)

        '*************************** Wireless
        pairs = ""
        AddKey(pairs, " ", "Device", wirelessdevice)
        AddKey(pairs, " ", "Mode", mode)
        AddKey(pairs, " ", "SSID", ssid)
        AddKey(pairs, " ", "Channel", channel)
        AddKey(pairs, " ", "WepKey", wepkey)
        AddKey(pairs, " ", "Key1", wepkey1)
        AddKey(pairs, " ", "Key2", wepkey2)
        AddKey(pairs, " ", "Key3", wepkey3)
        AddKey(pairs, " ", "Key4", wepkey4)
        If pairs <> "" Then
            WriteSection(filenumber, "Wireless", vbCrLf & pairs.Trim)
        End If

        '*************************** ICA
        sec = ""
        AddKey(sec, vbCrLf, "ICABrowsing", icabrowsing)
        AddKey(sec, vbCrLf, "HttpBrowsing", httpbrowsing)
        AddKey(sec, vbCrLf, "PNLiteServer", pnliteserver)
        AddKey(sec, vbCrLf, "MPServer", mpserver)
        AddKey(sec, vbCrLf, "StopWatchMin", overscrolling)
        AddKey(sec, vbCrLf, "ICAProxyHost", icaproxy)
        AddKey(sec, vbCrLf, "ICAProxyType", icaproxytype)
        AddKey(sec, vbCrLf, "Seamless", If(CheckBox11.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "Alternate", If(CheckBox25.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "ICAEnhancedAudio", If(CheckBox30.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "ICAMultimedia", If(CheckBox31.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "MouseSendsControlV", If(CheckBox9.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "ICAMultiFarm", If(CheckBox3.Checked, "yes", ""))
        Select Case mapicastorage
            Case "Deny" : AddKey(sec, vbCrLf, "ICADenyUSB", "yes")
            Case "Allow" : AddKey(sec, vbCrLf, "ICADenyUSB", "no")
        End Select
        AddKey(sec, vbCrLf, "TransparentKeyPassThrough", icakeypass)
        ' Drive, device, access and base folder, and COM port and device: comma lists whose
        ' items the reader takes by position, so only empty items at the end are left out.
        If icadrives <> "" Then
            AddKey(sec, vbCrLf, "ICADrives", (icadrives & "," & icadevice & "," & icareadwrite & "," & icabasedir).TrimEnd(","c))
        End If
        If icacomport <> "" Then
            AddKey(sec, vbCrLf, "ICAComports", (icacomport & "," & icacomdevice).TrimEnd(","c))
        End If
        AddKey(sec, vbCrLf, "HotKey1Char", hotkey1)
        AddKey(sec, vbCrLf, "HotKey1Shift", hotkey1a)
        AddKey(sec, vbCrLf, "HotKey2Char", hotkey2)
        AddKey(sec, vbCrLf, "HotKey2Shift", hotkey2a)
        AddKey(sec, vbCrLf, "HotKey3Char", hotkey3)
        AddKey(sec, vbCrLf, "HotKey3Shift", hotkey3a)
        AddKey(sec, vbCrLf, "HotKey4Char", hotkey4)
        AddKey(sec, vbCrLf, "HotKey4Shift", hotkey4a)
        AddKey(sec, vbCrLf, "HotKey5Char", hotkey5)
        AddKey(sec, vbCrLf, "HotKey5Shift", hotkey5a)
        AddKey(sec, vbCrLf, "HotKey6Char", hotkey6)
        AddKey(sec, vbCrLf, "HotKey6Shift", hotkey6a)
        AddKey(sec, vbCrLf, "HotKey7Char", hotkey7)
        AddKey(sec, vbCrLf, "HotKey7Shift", hotkey7a)
        AddKey(sec, vbCrLf, "HotKey8Char", hotkey8)
        AddKey(sec, vbCrLf, "HotKey8Shift", hotkey8a)
        AddKey(sec, vbCrLf, "HotKey9Char", hotkey9)
        AddKey(sec, vbCrLf, "HotKey9Shift", hotkey9a)
        AddKey(sec, vbCrLf, "HotKey10Char", hotkey10)
        AddKey(sec, vbCrLf, "HotKey10Shift", hotkey10a)
        AddKey(sec, vbCrLf, "HotKey11Char", hotkey11)
        AddKey(sec, vbCrLf, "HotKey11Shift", hotkey11a)
        AddKey(sec, vbCrLf, "HotKey12Char", hotkey12)
        AddKey(sec, vbCrLf, "HotKey12Shift", hotkey12a)
        AddKey(sec, vbCrLf, "HotKey13Char", hotkey13)
        AddKey(sec, vbCrLf, "HotKey13Shift", hotkey13a)
        AddKey(sec, vbCrLf, "HotKey14Char", hotkey14)
        AddKey(sec, vbCrLf, "HotKey14Shift", hotkey14a)
        AddKey(sec, vbCrLf, "HotKey15Char", hotkey15)
        AddKey(sec, vbCrLf, "HotKey15Shift", hotkey15a)
        WriteSection(filenumber, "ICA", sec)

        '*************************** RDP and browser
        sec = ""
        AddKey(sec, vbCrLf, "RDPClipboard", If(CheckBox33.Checked, "yes", ""))
        AddKey(sec, vbCrLf, "RDPDriveMap", If(CheckBox34.Checked, "yes", ""))
        WriteSection(filenumber, "RDP", sec)
        sec = ""
        AddKey(sec, vbCrLf, "Browser.Homepage", homepage)
        AddKey(sec, vbCrLf, "Browser.PrefsURL", ffDownloadURL)
        WriteSection(filenumber, "Browser", sec)

        '*************************** Sessions
        ' In the ICA and RDP blocks the reader keeps the case of the values and compares the
        ' names of the ICADrives, ICAComports, Drives, comports and LPTports lines as spelled here;
        ' LocalCopy comes last in every block.
        sec = ""
        For Each s As GlobalVar.ica In globalv7icaArray
            block = "Connect=ICA"
            AddKey(block, cont, "BrowserIP", s.browser)
            AddKey(block, cont, "MPServer", s.mfserver)
            AddKey(block, cont, "Host", s.host)
            AddKey(block, cont, "Description", s.description)
            AddKey(block, cont, "Application", s.application)
            AddKey(block, cont, "Command", s.command)
            AddKey(block, cont, "Icon", s.icon)
            AddKey(block, cont, "AutoConnect", If(s.autoconnect, "yes", ""))
            AddKey(block, cont, "Reconnect", s.reconnect)
            AddKey(block, cont, "Encryption", s.encryption)
            AddKey(block, cont, "Colors", s.colors)
            AddKey(block, cont, "FullScreen", If(s.fullscreen, "yes", ""))
            If s.drive <> "" Then
                AddKey(block, cont, "ICADrives", (s.drive & "," & s.device & "," & s.access & "," & s.basedir).TrimEnd(","c))
            End If
            If s.comport <> "" Then
                AddKey(block, cont, "ICAComports", (s.comport & "," & s.comdevice).TrimEnd(","c))
            End If
            AddKey(block, cont, "HttpBrowsing", s.linuxhttpbrowsing)
            AddKey(block, cont, "StartMenu", If(s.showmenu, "1", ""))
            AddKey(block, cont, "Desktop", If(s.showdesktop, "1", ""))
            AddKey(block, cont, "Desktop.ConnectionMenuTitle", s.startmenutitel)
            AddKey(block, cont, "Resolution", s.resolution)
            AddKey(block, cont, "Username", s.username)
            AddKey(block, cont, "Password", s.password)
            AddKey(block, cont, "DomainName", s.domain)
            AddKey(block, cont, "Alternate", If(s.alternate, "yes", ""))
            AddKey(block, cont, "Ping", If(s.ping, "yes", ""))
            AddKey(block, cont, "Directory", s.directory)
            AddKey(block, cont, "Sound", If(s.sound, "yes", ""))
            AddKey(block, cont, "NoReducer", If(s.reducer, "yes", ""))
            AddKey(block, cont, "LowBand", If(s.bandwidth, "yes", ""))
            AddKey(block, cont, "StopWatchMin", s.overscroll)
            AddKey(block, cont, "ICAProxyHost", s.proxyserver)
            AddKey(block, cont, "ICAProxyType", s.proxytype)
            AddKey(block, cont, "LocalCopy", If(s.localcopy, "yes", ""))
            sec = sec & vbCrLf & block & vbCrLf
        Next
        WriteSection(filenumber, "ICA Sessions", sec)

        sec = ""
        For Each s As GlobalVar.rdp In globalv7rdpArray
            block = "Connect=RDP"
            AddKey(block, cont, "Host", s.host)
            AddKey(block, cont, "Description", s.description)
            AddKey(block, cont, "Command", s.command)
            AddKey(block, cont, "Icon", s.icon)
            AddKey(block, cont, "AutoConnect", If(s.lxautoconnect, "yes", ""))
            ' The reader keeps "yes" from Reconnect and any other value from ReconnectSeconds.
            If s.reconnect = "yes" Then
                AddKey(block, cont, "Reconnect", s.reconnect)
            Else
                AddKey(block, cont, "ReconnectSeconds", s.reconnect)
            End If
            AddKey(block, cont, "Encryption", If(s.encryption, "none", ""))
            AddKey(block, cont, "Colors", s.colors)
            AddKey(block, cont, "FullScreen", If(s.fullscreen, "yes", ""))
            AddKey(block, cont, "StartMenu", If(s.showmenu, "1", ""))
            AddKey(block, cont, "Desktop", If(s.showdesktop, "1", ""))
            AddKey(block, cont, "Desktop.ConnectionMenuTitle", s.startmenutitel)
            AddKey(block, cont, "Resolution", s.resolution)
            AddKey(block, cont, "Username", s.username)
            AddKey(block, cont, "Password", s.password)
            AddKey(block, cont, "DomainName", s.domain)
            AddKey(block, cont, "Ping", If(s.ping, "yes", ""))
            AddKey(block, cont, "SmartCard", If(s.smartcard, "yes", ""))
            AddKey(block, cont, "Sound", s.audio)
            AddKey(block, cont, "Directory", s.directory)
            AddKey(block, cont, "LowBand", If(s.bandwidth, "yes", ""))
            If s.drives <> "" Then
                AddKey(block, cont, "Drives", (s.drives & "," & s.device & "," & s.basedir).TrimEnd(","c))
            End If
            ' COM and LPT port and device are separated by "=".
            If s.comport <> "" Then
                AddKey(block, cont, "comports", (s.comport & "=" & s.comdevice).TrimEnd("="c))
            End If
            If s.lptport <> "" Then
                AddKey(block, cont, "LPTports", (s.lptport & "=" & s.lptdevice).TrimEnd("="c))
            End If
            AddKey(block, cont, "Protocol", s.protocol)
            AddKey(block, cont, "LocalCopy", If(s.localcopy, "yes", ""))
            sec = sec & vbCrLf & block & vbCrLf
        Next
        WriteSection(filenumber, "RDP Sessions", sec)

        sec = ""
        For Each s As GlobalVar.fire In globalv7fireArray
            block = "Connect=Browser"
            AddKey(block, cont, "Description", s.description)
            AddKey(block, cont, "URL", s.URL)
            AddKey(block, cont, "AutoLogin", If(s.autologin, "yes", ""))
            AddKey(block, cont, "Reconnect", s.reconnect)
            AddKey(block, cont, "Resolution", s.resolution)
            AddKey(block, cont, "Icon", s.icon)
            AddKey(block, cont, "AutoConnect", If(s.autoconnect, "yes", ""))
            AddKey(block, cont, "Mode", s.mode)
            AddKey(block, cont, "Browser.PrefsURL", s.browserprefsurl)
            AddKey(block, cont, "StartMenu", If(s.showmenu, "1", ""))
            AddKey(block, cont, "Desktop", If(s.showdesktop, "1", ""))
            AddKey(block, cont, "Desktop.ConnectionMenuTitle", s.startmenutitel)
            AddKey(block, cont, "LocalCopy", If(s.localcopy, "yes", ""))
            sec = sec & vbCrLf & block & vbCrLf
        Next
        WriteSection(filenumber, "Browser Sessions", sec)

        sec = ""
        For Each s As GlobalVar.tec In globalv7tecArray
            block = "Connect=TEC"
            AddKey(block, cont, "Description", s.description)
            AddKey(block, cont, "Host", s.host)
            AddKey(block, cont, "Command", s.command)
            AddKey(block, cont, "Icon", s.icon)
            AddKey(block, cont, "AutoConnect", If(s.autoconnect, "yes", ""))
            AddKey(block, cont, "Reconnect", s.reconnect)
            AddKey(block, cont, "StartMenu", If(s.showmenu, "1", ""))
            AddKey(block, cont, "Desktop", If(s.showdesktop, "1", ""))
            AddKey(block, cont, "Desktop.ConnectionMenuTitle", s.startmenutitel)
            AddKey(block, cont, "Resolution", s.resolution)
            AddKey(block, cont, "FullScreen", If(s.fullscreen, "yes", ""))
            AddKey(block, cont, "FileName", s.filename)
            AddKey(block, cont, "FilePath", s.filepath)
            AddKey(block, cont, "Ping", If(s.ping, "yes", ""))
            AddKey(block, cont, "Terminal", s.terminaltype)
            AddKey(block, cont, "TermName", s.terminalname)
            AddKey(block, cont, "ScriptName", s.scriptname)
            AddKey(block, cont, "Phone", s.phone)
            AddKey(block, cont, "DeviceID", s.deviceid)
            AddKey(block, cont, "Echo", If(s.echo, "1", ""))
            AddKey(block, cont, "Port", s.port)
            pairs = If(s.uimenu, ",menu", "") & If(s.uitoolbar, ",toolbar", "") & If(s.uistatus, ",status", "") & If(s.uibuttons, ",buttons", "")
            AddKey(block, cont, "UIConfig", pairs.TrimStart(","c))
            AddKey(block, cont, "LocalCopy", If(s.localcopy, "yes", ""))
            sec = sec & vbCrLf & block & vbCrLf
        Next
        WriteSection(filenumber, "Terminal Emulation Sessions", sec)

        sec = ""
        For Each s As GlobalVar.ssh In globalv7sshArray
            block = "Connect=SSH"
            AddKey(block, cont, "Description", s.description)
            AddKey(block, cont, "Host", s.host)
            AddKey(block, cont, "Command", s.command)
            AddKey(block, cont, "Icon", s.icon)
            AddKey(block, cont, "Reconnect", s.reconnect)
            AddKey(block, cont, "AutoConnect", If(s.autoconnect, "yes", ""))
            AddKey(block, cont, "Username", s.username)
            AddKey(block, cont, "FileName", s.filename)
            AddKey(block, cont, "SSHDUsername", s.sshdusername)
            AddKey(block, cont, "Type", s.type)
            AddKey(block, cont, "StartMenu", If(s.showmenu, "1", ""))
            AddKey(block, cont, "Ping", If(s.ping, "yes", ""))
            AddKey(block, cont, "Desktop", If(s.showdesktop, "1", ""))
            AddKey(block, cont, "Desktop.ConnectionMenuTitle", s.startmenutitel)
            AddKey(block, cont, "LocalCopy", If(s.localcopy, "yes", ""))
            sec = sec & vbCrLf & block & vbCrLf
        Next
        WriteSection(filenumber, "SSH Sessions", sec)

        sec = ""
        For Each s As GlobalVar.vdm In globalv7vdmArray
            ' The connect line as the reader compares it.
            block = "Connect=vmware_viewclient"
            AddKey(block, cont, "Description", s.description)
            AddKey(block, cont, "Host", s.host)
            AddKey(block, cont, "Port", s.port)
            AddKey(block, cont, "DomainName", s.domain)
            AddKey(block, cont, "AutoConnect", If(s.autoconnect, "yes", ""))
            AddKey(block, cont, "Username", s.username)
            AddKey(block, cont, "Password", s.password)
            AddKey(block, cont, "FullScreen", If(s.fullscreen, "yes", ""))
            AddKey(block, cont, "Desktop", s.desktop)
            AddKey(block, cont, "DesktopSize", s.desktopsize)
            AddKey(block, cont, "Interactive", If(s.interactive, "yes", ""))
            AddKey(block, cont, "UseSSL", If(s.usessl, "yes", ""))
            AddKey(block, cont, "Ping", If(s.ping, "yes", ""))
            AddKey(block, cont, "UseAllMonitors", If(s.allmonitors, "yes", ""))
            AddKey(block, cont, "LocalCopy", If(s.localcopy, "yes", ""))
            sec = sec & vbCrLf & block & vbCrLf
        Next
        WriteSection(filenumber, "View Client Sessions", sec)

        sec = ""
        For Each s As GlobalVar.xdmcp In globalv7xdmcpArray
            block = "Connect=XDMCP"
            AddKey(block, cont, "Description", s.description)
            AddKey(block, cont, "Host", s.host)
            AddKey(block, cont, "Resolution", s.resolution)
            AddKey(block, cont, "Mode", s.mode)
            AddKey(block, cont, "FullScreen", If(s.fullscreen, "yes", ""))
            AddKey(block, cont, "Program", s.program)
            AddKey(block, cont, "Reconnect", s.reconnect)
            AddKey(block, cont, "Icon", s.icon)
            AddKey(block, cont, "Ping", If(s.ping, "yes", ""))
            AddKey(block, cont, "AutoConnect", If(s.autoconnect, "yes", ""))
            AddKey(block, cont, "LocalCopy", If(s.localcopy, "yes", ""))
            sec = sec & vbCrLf & block & vbCrLf
        Next
        WriteSection(filenumber, "XDMCP Sessions", sec)

        sec = ""
        For Each s As GlobalVar.vnc In globalv7vncArray
            block = "Connect=VNC_Viewer"
            AddKey(block, cont, "Description", s.description)
            AddKey(block, cont, "Host", s.host)
            AddKey(block, cont, "Display", s.display)
            AddKey(block, cont, "Password", s.password)
            AddKey(block, cont, "Colors", s.colors)
            AddKey(block, cont, "FullScreen", If(s.fullscreen, "yes", ""))
            AddKey(block, cont, "AutoConnect", If(s.autoconnect, "yes", ""))
            AddKey(block, cont, "Ping", If(s.ping, "yes", ""))
            AddKey(block, cont, "LocalCopy", If(s.localcopy, "yes", ""))
            sec = sec & vbCrLf & block & vbCrLf
        Next
        WriteSection(filenumber, "VNC Sessions", sec)

        sec = ""
        For Each s As GlobalVar.custom In globalv7customArray
            block = "Connect=Custom"
            AddKey(block, cont, "Description", s.description)
            AddKey(block, cont, "Command", s.command)
            AddKey(block, cont, "Reconnect", If(s.reconnect, "yes", ""))
            AddKey(block, cont, "ReconnectSeconds", s.reconnectseconds)
            AddKey(block, cont, "AutoConnect", If(s.autoconnect, "yes", ""))
            AddKey(block, cont, "RunTerminal", If(s.useterminal, "yes", ""))
            AddKey(block, cont, "LocalCopy", If(s.localcopy, "yes", ""))
            sec = sec & vbCrLf & block & vbCrLf
        Next
        WriteSection(filenumber, "Custom Sessions", sec)
        FileClose(filenumber)

        ' With displayconf only the working file is written, for Display generated file.
        ' Otherwise it is copied into the chosen folder (an existing wlx.ini is replaced) and
        ' removed.
        If displayconf = False Then
            My.Computer.FileSystem.CopyFile(ausgabe, ausgabepfad, True)
            My.Computer.FileSystem.DeleteFile(ausgabe)
            If GlobalVar.guilanguage = "en-US" Then : MessageBox.Show("The file wlx.ini was successfully created in folder " & filepath, "Save") : End If
            If GlobalVar.guilanguage = "de" Then : MessageBox.Show("Die Datei wlx.ini wurde erfolgreich im Ordner " & filepath & " gespeichert", "Speichern") : End If
        End If
    End Sub

    Private Sub GenerateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateToolStripMenuItem.Click
        ' The folder dialog opens at the default folder; generate runs only when the user confirms.
        FolderBrowserDialog1.SelectedPath = GlobalVar.settings_path
        If (FolderBrowserDialog1.ShowDialog = DialogResult.OK) Then
            filepath = FolderBrowserDialog1.SelectedPath
            generate()
        End If
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Clear_all()
    End Sub

    ''' <summary>
    ''' Clears every control, the nine session lists with their arrays and counters, and the
    ''' values behind the form, but only when newconfig is True: from New the Clear_all dialog's
    ''' Yes sets it; Open sets it together with opendialog, which skips the question. The reader
    ''' appends to the lists and counts on from the counters, so they are emptied here too.
    ''' </summary>
    Private Sub Clear_all()
        If opendialog = False Then
            Dim question As New Global.Configuration_Generator.Clear_all()
            question.ShowDialog()
            question = Nothing
        End If
        If newconfig = True Then
            ' Check boxes and the two counters first: their handlers fill the screen saver timeout,
            ' the desktop layout and picture, which are cleared after them.
            For Each box As CheckBox In New CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, _
                                                        CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, _
                                                        CheckBox17, CheckBox18, CheckBox19, CheckBox20, CheckBox21, CheckBox22, CheckBox23, CheckBox24, _
                                                        CheckBox25, CheckBox26, CheckBox27, CheckBox28, CheckBox29, CheckBox30, CheckBox31, CheckBox32, _
                                                        CheckBox33, CheckBox34, CheckBox36, CheckBox37, CheckBox91, CheckBox220, CheckBox221}
                box.Checked = False
            Next
            NumericUpDown6.Value = 0
            NumericUpDown7.Value = 0
            For Each box As TextBox In New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, _
                                                      TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, _
                                                      TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, _
                                                      TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30, TextBox31, TextBox32, _
                                                      TextBox33, TextBox34, TextBox35, TextBox36, TextBox37, TextBox38, TextBox39, TextBox40, _
                                                      TextBox41, TextBox42, TextBox43, TextBox44, TextBox45, TextBox46, TextBox47, TextBox48, _
                                                      TextBox49, TextBox50, TextBox51, TextBox52, TextBox53, TextBox54, TextBox55, TextBox56, _
                                                      TextBox57, TextBox58, TextBox68, TextBox202, TextBox203, TextBox204, TextBox317}
                box.Text = ""
            Next
            ' Under Mono an emptied ComboBox keeps its selected item and then ignores that item
            ' being set again, so the selection is cleared as well as the text.
            For Each box As ComboBox In New ComboBox() {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, _
                                                        ComboBox9, ComboBox10, ComboBox11, ComboBox12, ComboBox13, ComboBox14, ComboBox15, ComboBox16, _
                                                        ComboBox17, ComboBox18, ComboBox19, ComboBox20, ComboBox21, ComboBox22, ComboBox23, ComboBox24, _
                                                        ComboBox25, ComboBox26, ComboBox27, ComboBox28, ComboBox29, ComboBox30, ComboBox31, ComboBox32, _
                                                        ComboBox33, ComboBox34, ComboBox35, ComboBox36, ComboBox37, ComboBox38, ComboBox39, ComboBox40, _
                                                        ComboBox41, ComboBox42, ComboBox43, ComboBox44, ComboBox45, ComboBox46, ComboBox47, ComboBox48, _
                                                        ComboBox49, ComboBox50, ComboBox51, ComboBox52, ComboBox53, ComboBox54, ComboBox55, ComboBox56, _
                                                        ComboBox57, ComboBox58, ComboBox59, ComboBox60, ComboBox61, ComboBox62, ComboBox63, ComboBox64, _
                                                        ComboBox65, ComboBox66, ComboBox67, ComboBox68, ComboBox69, ComboBox70, ComboBox71, ComboBox72, _
                                                        ComboBox73, ComboBox74, ComboBox75, ComboBox76, ComboBox77, ComboBox78, ComboBox79, ComboBox80, _
                                                        ComboBox81, ComboBox82, ComboBox83, ComboBox84, ComboBox85, ComboBox86, ComboBox87, ComboBox88, _
                                                        ComboBox89, ComboBox90, ComboBox91, ComboBox92, ComboBox93, ComboBox94, ComboBox153, ComboBox154, _
                                                        ComboBox155, ComboBox156}
                box.SelectedIndex = -1
                box.Text = ""
            Next
            NumericUpDown1.Value = 0
            NumericUpDown2.Value = 0
            NumericUpDown3.Value = 0
            NumericUpDown4.Value = 0
            NumericUpDown5.Value = 0
            ' The region boxes are hidden again until an area is chosen.
            For Each box As ComboBox In New ComboBox() {ComboBox10, ComboBox12, ComboBox15, ComboBox16, ComboBox17, ComboBox18, ComboBox25, ComboBox26, _
                                                        ComboBox27, ComboBox31, ComboBox40, ComboBox45, ComboBox52, ComboBox53, ComboBox54, ComboBox55}
                box.Visible = False
            Next

            '******************************clear session lists
            ListView1.Items.Clear()
            ListView2.Items.Clear()
            ListView3.Items.Clear()
            ListView4.Items.Clear()
            ListView5.Items.Clear()
            ListView6.Items.Clear()
            ListView7.Items.Clear()
            ListView8.Items.Clear()
            ListView9.Items.Clear()
            globalv7icaArray.Clear()
            globalv7rdpArray.Clear()
            globalv7fireArray.Clear()
            globalv7tecArray.Clear()
            globalv7sshArray.Clear()
            globalv7vdmArray.Clear()
            globalv7xdmcpArray.Clear()
            globalv7vncArray.Clear()
            globalv7customArray.Clear()
            linux_ica_index = 0
            linux_rdp_index = 0
            linux_firefox_index = 0
            linux_tec_index = 0
            linux_ssh_index = 0
            linux_vdm_index = 0
            linux_xdmcp_index = 0
            linux_vnc_index = 0
            linux_custom_index = 0
            licasessioncounter = 1
            lrdpsessioncounter = 1
            lffsessioncounter = 1
            ltecsessioncounter = 1
            lsshsessioncounter = 1
            lvdmsessioncounter = 1
            lxdmcpsessioncounter = 1
            lvncsessioncounter = 1

            '******************************clear variables
            ' Last, since the handlers above have set some of them again (the counters to "0").
            filepath = ""
            fileserver = ""
            rootpath = ""
            INIsource = ""
            bios_cmos_image = ""
            WDM = ""
            wdmsecureport = ""
            updatemode = ""
            PwrAction = ""
            privilege = ""
            shutdowncounter = ""
            firstbootdrive = ""
            secondbootdrive = ""
            thirdbootdrive = ""
            keyboard = ""
            Language = ""
            mousespeed = ""
            mouseswap = ""
            repeatdelay = ""
            repeatrate = ""
            banner = ""
            serial = ""
            baud = ""
            parity = ""
            ser_stop = ""
            ser_size = ""
            flow = ""
            beepvolume = ""
            beepduration = ""
            beeppitch = ""
            audiovolume = ""
            micvol = ""
            CursorHideDelay = ""
            tcxlic = ""
            AddAddon = ""
            RemAddon = ""
            include = ""
            vdaport = ""
            importcert = ""
            username_ini_pw = ""
            resolution = ""
            orientmon1 = ""
            resolutionmon2 = ""
            orientmon2 = ""
            mon_position = ""
            desktopcolordepth = ""
            desktopmode = ""
            bootsplashscreen = ""
            deskcolor = ""
            deskcolor2 = ""
            shading = ""
            desktop = ""
            desk_layout = ""
            DeskOpacity = ""
            desktaskbar = ""
            screensaver = ""
            scrsv_type = ""
            scrsv_cycle = ""
            timeserver = ""
            timeformat = ""
            TimeZone = ""
            TimeZoneRegion = ""
            TimeZoneCity = ""
            MTUsize = ""
            ethernetspeed = ""
            terminalname = ""
            xfontserver = ""
            addtoetc = ""
            signon = ""
            Autologin_Countdown = ""
            defaultuser = ""
            defaultpassword = ""
            icadomainlist = ""
            changeadmin = ""
            changeguest = ""
            changeroot = ""
            changethinuser = ""
            vncpwd = ""
            printerport = ""
            printername = ""
            printerid = ""
            lpdprintername = ""
            lpdhosts = ""
            lpdqueue = ""
            lpdprinterid = ""
            jdhost = ""
            jdname = ""
            jdprinterid = ""
            smbhost = "" : smbsharename = "" : smbprintername = "" : smbuser = "" : smbpassword = "" : smbdomain = ""
            tpclass = ""
            wirelessdevice = ""
            mode = ""
            ssid = ""
            channel = ""
            wepkey = ""
            wepkey1 = ""
            wepkey2 = ""
            wepkey3 = ""
            wepkey4 = ""
            icabrowsing = ""
            httpbrowsing = ""
            pnliteserver = ""
            mpserver = ""
            overscrolling = ""
            icaproxy = ""
            icaproxytype = ""
            mapicastorage = ""
            icakeypass = ""
            icadrives = ""
            icadevice = ""
            icareadwrite = ""
            icabasedir = ""
            icacomport = ""
            icacomdevice = ""
            hotkey1 = ""
            hotkey1a = ""
            hotkey2 = ""
            hotkey2a = ""
            hotkey3 = ""
            hotkey3a = ""
            hotkey4 = ""
            hotkey4a = ""
            hotkey5 = ""
            hotkey5a = ""
            hotkey6 = ""
            hotkey6a = ""
            hotkey7 = ""
            hotkey7a = ""
            hotkey8 = ""
            hotkey8a = ""
            hotkey9 = ""
            hotkey9a = ""
            hotkey10 = ""
            hotkey10a = ""
            hotkey11 = ""
            hotkey11a = ""
            hotkey12 = ""
            hotkey12a = ""
            hotkey13 = ""
            hotkey13a = ""
            hotkey14 = ""
            hotkey14a = ""
            hotkey15 = ""
            hotkey15a = ""
            homepage = ""
            ffDownloadURL = ""
            hotkeyenable = False
            ffglobal = False
        End If

        ' Always reset, so the next New asks again.
        newconfig = False
    End Sub

    ''' <summary>
    ''' Adds Key=value to text after the separator sep, only when the value is set: a line break
    ''' for a line of a section, a space for one more pair on a line, " \" and a line break for
    ''' one more line of a session block.
    ''' </summary>
    Private Sub AddKey(ByRef text As String, ByVal sep As String, ByVal k As String, ByVal v As String)
        If v <> "" Then
            text = text & sep & k & "=" & v
        End If
    End Sub

    ''' <summary>
    ''' Writes a section's banner and its lines, when it has any. Every banner starts with an empty
    ''' line, which the reader may take as the line after a session block.
    ''' </summary>
    Private Sub WriteSection(ByVal filenumber As Integer, ByVal title As String, ByVal sec As String)
        If sec <> "" Then
            Print(filenumber, "") : PrintLine(filenumber)
            Print(filenumber, ";*************************************************************") : PrintLine(filenumber)
            Print(filenumber, ";*" & title.PadLeft((59 + title.Length) \ 2).PadRight(59) & "*") : PrintLine(filenumber)
            Print(filenumber, ";*************************************************************") : PrintLine(filenumber)
            Print(filenumber, sec.TrimEnd(vbCr, vbLf)) : PrintLine(filenumber)
        End If
    End Sub

    ''' <summary>
    ''' The letter of a boot device in Bootorder: Hard Disk H, USB U, PXE-LAN P, None or empty N.
    ''' </summary>
    Private Function BootLetter(ByVal device As String) As String
        Select Case device
            Case "Hard Disk" : Return "H"
            Case "USB" : Return "U"
            Case "PXE-LAN" : Return "P"
        End Select
        Return "N"
    End Function

    ''' <summary>
    ''' The keyboard code for a keyboard name, as the reader's table maps the code back to the
    ''' name; a name that several codes share gets the first of them. An unknown name gives "".
    ''' </summary>
    Private Function KeyboardCode(ByVal name As String) As String
        Dim kbcode As String = ""
        Select Case name
                Case "Albania" : kbcode = "al"
                Case "Armenia" : kbcode = "am_phonetic"
                Case "Arabic (Egypt)" : kbcode = "ara"
                Case "Arabic Azerty" : kbcode = "ara_azerty"
                Case "Arabic Azerty/Digits" : kbcode = "ara_azerty_digits"
                Case "Arabic Digits" : kbcode = "ara_digits"
                Case "Arabic QWERTY Digits" : kbcode = "ara_qwerty_digits"
                Case "Azerbajian" : kbcode = "ar_cyrillic"
                Case "Bangladesh" : kbcode = "bd_probhat"
                Case "Belarus" : kbcode = "by"
                Case "Belarus Winkeys" : kbcode = "by_winkeys"
                Case "Belarus Latin" : kbcode = "by_latin"
                Case "Belgian French" : kbcode = "be"
                Case "Belgian Eliminate dead keys" : kbcode = "be_nodeadkeys"
                Case "Belgian ISO alternate" : kbcode = "be_iso-alternate"
                Case "Belgium Sun dead keys" : kbcode = "be_sundeadkeys"
                Case "Bhutan" : kbcode = "bt"
                Case "Bosnia digraphs" : kbcode = "ba_unicode"
                Case "Bosnia guillmots for quotes" : kbcode = "ba_alternatequotes"
                Case "Bosnia US keyboard with Bosnian digraphs" : kbcode = "ba_unicodeus"
                Case "Bosnia US keyboard with Bosnian letters" : kbcode = "ba_us"
                Case "Brazilian" : kbcode = "br"
                Case "Brazilian eliminate dead keys" : kbcode = "br_nodeadkeys"
                Case "Bulgarian" : kbcode = "bg_phonetic"
                Case "Cambodia" : kbcode = "kh"
                Case "Canadian Multilingual" : kbcode = "ca"
                Case "Canadian French" : kbcode = "ca_fr"
                Case "Canadian Multi-lingual,second part" : kbcode = "ca_multi-2gr"
                Case "Canadian French Dvorak" : kbcode = "ca_fr-dvorak"
                Case "Canadian French (legacy)" : kbcode = "ca_fr-legacy"
                Case "Canadian Inuktitut" : kbcode = "ca_ike"
                Case "Canadian Multi-lingual, first part" : kbcode = "ca_multi"
                Case "Croatian" : kbcode = "hr"
                Case "Czechoslovakian" : kbcode = "cz_qwerty"
                Case "Czechoslovakian (qwertz)" : kbcode = "cz,us"
                Case "Danish" : kbcode = "dk"
                Case "Danish Eliminate dead keys" : kbcode = "dk_nodeadkeys"
                Case "Dutch" : kbcode = "nl"
                Case "Estonian Dvorak" : kbcode = "ee_dvorak"
                Case "Estonian Eliminate dead keys" : kbcode = "ee_nodeadkeys"
                Case "Faroe Eliminate dead keys" : kbcode = "fo_nodeadkeys"
                Case "Finnish" : kbcode = "fi"
                Case "Finnish Northern Saami" : kbcode = "fi_ami"
                Case "Finnish Eliminate dead keys" : kbcode = "fi_nodeadkeys"
                Case "French" : kbcode = "fr"
                Case "French Dvorak" : kbcode = "fr_dvorak"
                Case "French Elimiate dead keys" : kbcode = "fr_nodeadkeys"
                Case "French Alternative" : kbcode = "fr_latin9"
                Case "French Alternative,elimiate dead keys" : kbcode = "fr_latin9_nodeadkeys"
                Case "French Alternative,Sun dead keys" : kbcode = "fr_latin9_sundeadkeys"
                Case "French Sun dead keys" : kbcode = "fr_sundeadkeys"
                Case "Gerogia Russian" : kbcode = "ge_ru"
                Case "German" : kbcode = "de"
                Case "German Swiss German" : kbcode = "de_ch"
                Case "German Dead acute" : kbcode = "de_deadacute"
                Case "German Dead grave acute" : kbcode = "de_deadgraceacute"
                Case "German Dvorak" : kbcode = "de_dvorak"
                Case "German Eliminate dead keys" : kbcode = "de_nodeadkeys"
                Case "German Romanian keyboard, German letters" : kbcode = "de_ro"
                Case "German Romanian keyboard, German letters, eliminate dead keys" : kbcode = "de_ro_nodeadkeys"
                Case "Greek Polytonic" : kbcode = "gr_polytonic"
                Case "Greek Eliminate dead keys" : kbcode = "gr_nodeadkeys"
                Case "Greek Extended" : kbcode = "gr_extended"
                Case "Hungarian" : kbcode = "hu"
                Case "Hungarian Standard" : kbcode = "hu_standard"
                Case "Hungarian QWERTY" : kbcode = "hu_qwerty"
                Case "Hungarian Eliminate dead keys" : kbcode = "hu_nodeadkeys"
                Case "Hungarian 101/qwerty/comma/dead keys" : kbcode = "hu_101_qwerty_comma_dead"
                Case "Hungarian 101/qwerty/comma/Eliminate dead keys" : kbcode = "hu_101_qwerty_comma_nodead"
                Case "Hungarian 101/qwerty/dot/dead keys" : kbcode = "hu_101_qwerty_dot_dead"
                Case "Hungarian 101/qwerty/dot/Eliminate dead keys" : kbcode = "hu_101_qwerty_dot_nodead"
                Case "Hungarian 101/qwertz/comma/dead keys" : kbcode = "hu_101_qwertz_comma_dead"
                Case "Hungarian 101/qwertz/comma/Eliminate dead keys" : kbcode = "hu_101_qwertz_comma_nodead"
                Case "Hungarian 101/qwertz/dot/dead keys" : kbcode = "hu_101_qwertz_dot_dead"
                Case "Hungarian 101/qwertz/dot/Eliminate dead keys" : kbcode = "hu_101_qwertz_dot_dead"
                Case "Hungarian 102/qwerty/comma/dead keys" : kbcode = "hu_102_qwerty_comma_dead"
                Case "Hungarian 102/qwerty/comma/Eliminate dead keys" : kbcode = "hu_102_qwerty_comma_nodead"
                Case "Hungarian 102/qwerty/dot/dead keys" : kbcode = "hu_102_qwerty_dot_dead"
                Case "Hungarian 102/qwerty/dot/Eliminate dead keys" : kbcode = "hu_102_qwerty_dot_nodead"
                Case "Hungarian 102/qwertz/comma/dead keys" : kbcode = "hu_102_qwertz_comma_dead"
                Case "Hungarian 102/qwertz/comma/Eliminate dead keys" : kbcode = "hu_102_qwertz_comma_nodead"
                Case "Hungarian 102/qwertz/dot/dead keys" : kbcode = "hu_102_qwertz_dot_dead"
                Case "Hungarian 102/qwertz/dot/Eliminate dead keys" : kbcode = "hu_102_qwertz_dot_dead"
                Case "Icelandic" : kbcode = "is"
                Case "Icelandic Eliminate dead keys" : kbcode = "is_nodeadkeys"
                Case "Icelandic Sun dead keys" : kbcode = "is_sundeadkeys"
                Case "India Bengali" : kbcode = "in_ben"
                Case "India Bengali Probhat" : kbcode = "in_ben_probhat"
                Case "India Gujarati" : kbcode = "in_guj"
                Case "India Gumukhi" : kbcode = "in_guru"
                Case "India Kannada" : kbcode = "in_kan"
                Case "India Malayalam" : kbcode = "in_mal"
                Case "India Oriya" : kbcode = "in_ori"
                Case "India Tamil" : kbcode = "in_tam"
                Case "India Tamil TAB Typewriter" : kbcode = "in_tam_tab"
                Case "India Tamil TSCII Typewriter" : kbcode = "in_tam_tscii"
                Case "India Tamil Unicode" : kbcode = "in_tam_unicode"
                Case "India Telugu" : kbcode = "in_tel"
                Case "India Urdu" : kbcode = "in_urd"
                Case "Iran Keypad" : kbcode = "ir_keypad"
                Case "Iran Pro" : kbcode = "ir_pro"
                Case "Iran Pro Keypad" : kbcode = "ir_pro_keypad"
                Case "Ireland UnicodeExpert" : kbcode = "ie_unicodeexpert"
                Case "Ireland CloGaelach" : kbcode = "ie_clogaelach"
                Case "Ireland Ogham" : kbcode = "ie_ogam"
                Case "Ireland Ogham IS434" : kbcode = "ie_ogam_is434"
                Case "Israel si1452" : kbcode = "il_sil452"
                Case "Israel lyx" : kbcode = "il_lyx"
                Case "Israel Phonetic" : kbcode = "il_phonetic"
                Case "Italian" : kbcode = "it"
                Case "Italian Eliminate dead keys" : kbcode = "it_nodeadkeys"
                Case "Japanese" : kbcode = "jp"
                Case "Kazakhstan Kazakh with Russian" : kbcode = "kz_kazrus"
                Case "Kazakhstan Russian with Kazakh" : kbcode = "kz_ruskaz"
                Case "Korean" : kbcode = "ko"
                Case "Latin Eliminate dead keys" : kbcode = "latam_nodeadkeys"
                Case "Latin Sun dead keys" : kbcode = "latam_sundeadkeys"
                Case "Latin Tilde variant" : kbcode = "lv_tilde"
                Case "Latin American" : kbcode = "latam"
                Case "Norwegian" : kbcode = "no"
                Case "Norwegian Northern Saami, eliminate dead keys" : kbcode = "no_ami_nodeadkeys"
                Case "Norwegian Dvorak" : kbcode = "no_dvorak"
                Case "Norwegian Eliminate dead keys" : kbcode = "no_nodeadkeys"
                Case "Norwegian Northern Saami" : kbcode = "no_ami"
                Case "Pakistan" : kbcode = "pk"
                Case "Polish Programmers" : kbcode = "pl"
                Case "Polish QWERTZ" : kbcode = "pl_qwertz"
                Case "Polish Dvorak" : kbcode = "pl_dvorak"
                Case "Polish Dvorak, Polish quotes on key '1/!'" : kbcode = "pl_dvorak_altquotes"
                Case "Polish Dvorak, Polish quotes on quotemark key" : kbcode = "pt_dvorak_quotes"
                Case "Portuguese" : kbcode = "pt"
                Case "Portuguese Eliminate dead keys" : kbcode = "pt_nodeadkeys"
                Case "Portuguese Sun dead keys" : kbcode = "pt_sundeadkeys"
                Case "Romanian Standard" : kbcode = "ro_std"
                Case "Romanian Winkeys" : kbcode = "ro_winkeys"
                Case "Russian" : kbcode = "ru"
                Case "Russian Phonetic" : kbcode = "ru_phonetic"
                Case "Russian Typewriter" : kbcode = "ru_typewriter"
                Case "Serbian Z and ZHE swapped" : kbcode = "cs_yz"
                Case "Serbian Latin" : kbcode = "cs_latin"
                Case "Serbian Latin qwerty" : kbcode = "cs_latinyz"
                Case "Serbian Latin Unicode" : kbcode = "cs_latinunicode"
                Case "Serbian Latin Unicode qwerty" : kbcode = "cs_latinunicodeyz"
                Case "Serbian Latin with guillemots" : kbcode = "cs_latinalternatequotes"
                Case "Serbian With guillemots" : kbcode = "cs_alternatequotes"
                Case "Slovakian Use guillemots for quotes" : kbcode = "si_alternatequotes"
                Case "Slovakian Use Slovenian digraphs" : kbcode = "si_unicode"
                Case "Slovakian US keyboard with Slovenian digraphs" : kbcode = "si_unicodeus"
                Case "Slovakian US keyboard with Slovenian letters" : kbcode = "si_us"
                Case "Slovenian" : kbcode = "si"
                Case "Spanish" : kbcode = "es"
                Case "Spanish Sun dead keys" : kbcode = "es_sundeadkeys"
                Case "Spanish Dvorak" : kbcode = "es_dvorak"
                Case "Spanish Eliminate dead keys" : kbcode = "es_nodeadkeys"
                Case "Sri Lanka Tamil TAB typewriter" : kbcode = "lk_tam_tab"
                Case "Sri Lanka Tamil Unicode" : kbcode = "lk_tam_unicode"
                Case "Swedish" : kbcode = "se"
                Case "Swedish Dvorak" : kbcode = "se_dvorak"
                Case "Swedish Eliminate dead keys" : kbcode = "se_nodeadkeys"
                Case "Swedish Nothern Saami" : kbcode = "se_ami"
                Case "Swedish Russian phonetic" : kbcode = "se_rus"
                Case "Swedish Russian phonetic, eliminate dead keys" : kbcode = "se_rus_nodeadkeys"
                Case "Swiss French" : kbcode = "ch_fr"
                Case "Swiss French, eliminate dead keys" : kbcode = "ch_fr_nodeadkeys"
                Case "Swiss French, Sun dead keys" : kbcode = "ch_fr_sundeadkeys"
                Case "Swiss German" : kbcode = "de_ch"
                Case "Swiss German, eliminate dead keys" : kbcode = "ch_de_nodeadkeys"
                Case "Swiss German, Sun dead keys" : kbcode = "ch_de_sundeadkeys"
                Case "Syriac" : kbcode = "sy_syc"
                Case "Syriac Phonetic" : kbcode = "sy_syc_phonetic"
                Case "Tajikistan" : kbcode = "tj"
                Case "Thai" : kbcode = "th"
                Case "Thai Pattacode" : kbcode = "th_pat"
                Case "Thai TIS-820.2538" : kbcode = "th_tis"
                Case "Turkish F" : kbcode = "tr_f"
                Case "Turkish Q" : kbcode = "tr"
                Case "Turkish Alt-Q" : kbcode = "tr_alt"
                Case "Ukraine Phonetic" : kbcode = "ua_phonetic"
                Case "Ukraine Standard RSTU" : kbcode = "ua_rstu"
                Case "Ukraine Standard RSTU on Russian layout" : kbcode = "ua_rstu_ru"
                Case "Ukraine Typewriter" : kbcode = "ua_typewriter"
                Case "Ukraine Winkeys" : kbcode = "ua_winkeys"
                Case "United Kingdom" : kbcode = "gb"
                Case "United Kingdom International (with dead keys)" : kbcode = "gb_intl"
                Case "United Kingdom Dvorak" : kbcode = "gb_dvorak"
                Case "United Stated English" : kbcode = "us"
                Case "United Stated Dvorak" : kbcode = "us_dvorak"
                Case "United States International" : kbcode = "us_intl"
                Case "United Stated Russian phonetic" : kbcode = "us_rus"
                Case "Uzbekistan" : kbcode = "uz"
                Case "Vietnam" : kbcode = "vn"
        End Select
        Return kbcode
    End Function
End Class
