Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the wnos.ini from the values entered in the form and the session lists. Every
    ''' setting is one line "Key=value" (options of a setting follow on its line as "Key=value"
    ''' pairs), grouped under comment banners; a value with a space is quoted. Only what the user
    ''' set is written. The sessions follow as "Connect=ICA \" / "Connect=RDP \" blocks. In Xenith
    ''' mode only the settings that its reduced form shows are written. Everything goes into the
    ''' work file c:\wnostemp.ini, which is copied into filepath unless displayconf is set (Display
    ''' configured file and the database's Add device read the work file).
    ''' </summary>
    Private Sub generate()
        Dim filenumber As Integer
        Dim ini As String = ""
        Dim abschnitt As String
        Dim zeile As String
        Dim voll As Boolean = Not GlobalVar.xenith_used

        Version = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & ".0" & My.Application.Info.Version.Revision
        enablexenith = GlobalVar.xenith_used
        readfile = False
        privlock = 0 : privsys = 0 : privppp = 0 : privpn = 0 : privcon = 0 : privnet = 0 : privdisplay = 0 : priverg = 0

        If filepath = "" Then
            filepath = "c:\"
        End If
        ausgabepfad = filepath & "\" & ausgabedatei
        ' Fixed name: MySQL_Machine_Add_Click and Display configured file read this file.
        ausgabe = "c:\wnostemp.ini"

        ini = ";*************************************************************" & vbCrLf _
            & ";*          This wnos.ini file was generated with the        *" & vbCrLf _
            & ";*             Configuration File Generator " & Version & vbCrLf _
            & ";*************************************************************" & vbCrLf

        '********************************* General *********************************
        abschnitt = wk("AutoLoad", Split(autoload & " ", " ")(0))
        If fileserver <> "" Then abschnitt &= "FileServer=" & qt(fileserver) & wo("Username", ftpusername) & wo("Password", ftppassword) & vbCrLf
        abschnitt &= wk("RootPath", rootpath)
        If WDM <> "" Then abschnitt &= "RapportServer=" & qt(WDM) & wo("Retry", WDMRetries) & vbCrLf
        If voll Then
            abschnitt &= wk("EnableLocal", ja(CheckBox15)) & wk("LoadPkg", ja(CheckBox130)) & wk("S10Flash", s10flash)
            If PlatformConf <> "" Then abschnitt &= "Platform=" & qt(PlatformConf) & wo("Firmware", FwFilename) & wo("BIOS", BiosFilename) & vbCrLf
        End If
        ' Privilege with its options; the priv... counters count the options set.
        If CheckBox32.Checked Then privlock = 1
        If CheckBox33.Checked Then privppp = 1
        If CheckBox34.Checked Then privpn = 1
        If CheckBox35.Checked And voll Then privsys = 1
        If CheckBox36.Checked And voll Then privcon = 1
        If CheckBox37.Checked Then privnet = 1
        If showdisplaysetting <> "" Then privdisplay = 1
        priverg = privlock + privppp + privpn + privsys + privcon + privnet + privdisplay
        If privilege <> "" Or priverg > 0 Then
            PrivilegeString = "Privilege=" & qt(privilege)
            If privlock = 1 Then PrivilegeString &= " LockDown=yes"
            If privppp = 1 Then PrivilegeString &= " HidePPP=yes"
            If privpn = 1 Then PrivilegeString &= " HidePN=yes"
            If privsys = 1 Then PrivilegeString &= " HideSysInfo=yes"
            If privcon = 1 Then PrivilegeString &= " HideConnectionManager=yes"
            If privnet = 1 Then PrivilegeString &= " EnableNetworkTest=yes"
            PrivilegeString &= wo("ShowDisplaySettings", showdisplaysetting) & wo("SuppressTaskbar", IIf(voll, suppresstask, "")) _
                & wo("EnableKeyboardMouseSettings", ja(CheckBox47)) & wo("EnableTrouble", ja(CheckBox88)) & wo("DisableTerminalName", ja(CheckBox92))
            abschnitt &= PrivilegeString & vbCrLf
        End If
        If CheckBox43.Checked Or adminusername & adminpassword & adminusername_enc & adminpassword_enc <> "" Then
            abschnitt &= "AdminMode=" & IIf(CheckBox43.Checked, "yes", "no") & wo("Admin-Username", adminusername) & wo("Admin-Password", adminpassword) _
                & wo("Admin-Username-Enc", adminusername_enc) & wo("Admin-Password-Enc", adminpassword_enc) & vbCrLf
        End If
        If voll Then abschnitt &= wk("EnableGKey", ja(CheckBox18)) & wk("AutoPower", ja(CheckBox108)) & wk("EnableUSBWakeup", ja(CheckBox125))
        enablegeneral1 = abschnitt <> ""
        If enablegeneral1 Then ini &= banner("General") & abschnitt

        '********************************* General 2 *********************************
        abschnitt = ""
        If voll And rebootime <> "" Then abschnitt &= "Reboot=yes Time=" & qt(rebootime) & vbCrLf
        If voll Then abschnitt &= wk("UserIniPassword", username_ini_pw) & wk("FormURL", formurl) & wk("FastDisconnectKey", fastdisconnect) _
            & wk("Inactive", inactivetimer) & wk("Include", Includepath) & wk("HideIP", ja(CheckBox16)) & wk("ShowSysInfo", ja(CheckBox19))
        If voll Then abschnitt &= wk("Exit", ExitIni)
        If GUI_locale <> "" Then abschnitt &= "Locale=" & qt(GUI_locale) & wo("LoadFont", ja(CheckBox147)) & vbCrLf
        abschnitt &= wk("LocaleList", localelist)
        If num(volume) & mute & num(micvol) <> "" Or CheckBox142.Checked Or CheckBox145.Checked Then
            abschnitt &= "Device=audio" & wo("Volume", num(volume)) & wo("Mute", idx(ComboBox8, mute)) & wo("Mic_Vol", num(micvol)) _
                & wo("Mic_Mute", IIf(CheckBox142.Checked, "1", "")) & wo("Min_Cache", IIf(CheckBox145.Checked, "1", "")) & vbCrLf
        End If
        If voll And serial <> "" Then
            abschnitt &= "SerialPort=" & serial & wo("Baud", baud) & wo("Parity", parity) & wo("Stop", ser_stop) & wo("Size", ser_size) & wo("Flow", flow) _
                & wo("Touch", touch) & wo("Touch_XYReverse", touchreverse) & wo("Touch_Type", touchtype) & vbCrLf
        End If
        If voll Then abschnitt &= wk("SerialCom", SerialCom)
        enablegeneral2 = abschnitt <> ""
        If enablegeneral2 Then ini &= banner("General 2") & abschnitt

        '********************************* General 3 *********************************
        abschnitt = ""
        ' In Xenith mode the list of modes is hidden: the options then stand on their own line.
        zeile = wo("Toolbar_Disable", ja(CheckBox128)) & wo("Toolbar_Disable_Mouse", ja(CheckBox132)) _
                & wo("Toolbar_Clock", ja(CheckBox133)) & wo("Toolbar_Autohide", ja(CheckBox134)) & wo("Toolbar_Stay", ja(CheckBox135)) _
                & wo("Toolbar_Zero_Launch", ja(CheckBox136)) & wo("Toolbar_Delay", num(xen_sysmode_delay)) _
                & wo("LightGray", lightgray) & wo("MidGray", midgray) & wo("DarkGray", darkgray)
        enablexensysmode = voll And SysMode <> ""
        If enablexensysmode Then
            abschnitt &= "SysMode=" & qt(SysMode) & zeile & vbCrLf
        ElseIf zeile <> "" Then
            abschnitt &= zeile.TrimStart() & vbCrLf
        End If
        ' Boot devices as one letter each: Hard Disk = H, USB = U, PXE - LAN = P.
        If firstbootdrive <> "" Then
            abschnitt &= "BootOrder=" & bootletter(firstbootdrive) & bootletter(secondbootdrive) & bootletter(thirdbootdrive) & vbCrLf
        End If
        If voll Then
            abschnitt &= wk("FixLicense", fixlicense) & wk("KeepLicense", ja(CheckBox14))
            If notice <> "" Then abschnitt &= "Notice=" & qt(notice) & wo("Timeout", num(noticetimeout)) & wo("Resizable", ja(CheckBox42)) & vbCrLf
            ' CheckBox13: count down the given seconds before shutting down; CheckBox62: at once.
            If CheckBox12.Checked And CheckBox13.Checked And shutdowncounter <> "" Then abschnitt &= wk("ShutdownCounter", shutdowncounter)
            If CheckBox12.Checked And CheckBox62.Checked Then abschnitt &= wk("ShutdownCounter", "0")
        End If
        If addcert <> "" Then
            zeile = "AddCertificate=" & qt(addcert)
            If CheckBox121.Checked And pfxPassword <> "" Then
                pfxPassword_enc = nfuse(pfxPassword)
                zeile &= wo("Password-Enc", pfxPassword_enc)
            Else
                zeile &= wo("Password", pfxPassword)
            End If
            abschnitt &= zeile & vbCrLf
        End If
        If voll Then abschnitt &= wk("DelCertificate", delcert)
        enablegeneral3 = abschnitt <> ""
        If enablegeneral3 Then ini &= banner("General 3") & abschnitt

        '********************************* Input devices *********************************
        abschnitt = ""
        If Language <> "" Then abschnitt &= "Language=" & tastatur(Language, True) & wo("Charset", charset) & vbCrLf
        If voll Then abschnitt &= wk("ImeOn", ja(CheckBox9))
        abschnitt &= wk("LanguageBar", ja(CheckBox90)) & wk("LanguageList", languagesbar)
        If voll Then abschnitt &= wk("MouseSpeed", idx(ComboBox41, mousespeed)) & wk("MouseSwap", idx(ComboBox42, mouseswap)) _
            & wk("MouseNewSpeed", num(newmousespeed)) & wk("RepeatDelay", idx(ComboBox43, repeatdelay)) & wk("RepeatRate", idx(ComboBox44, repeatrate)) _
            & wk("NumLock", ja(CheckBox38)) & wk("DisableMouse", ja(CheckBox91))
        ' The five key sequences that the terminal passes on instead of handling them itself.
        zeile = wo("Ctrl+Alt+Up", ja(CheckBox51)) & wo("Ctrl+Alt+Down", ja(CheckBox52)) & wo("Ctrl+Alt+Left", ja(CheckBox53)) _
            & wo("Ctrl+Alt+Right", ja(CheckBox54)) & wo("Ctrl+Alt+End", ja(CheckBox55))
        If zeile <> "" Then abschnitt &= "KeySequence=yes" & zeile & vbCrLf
        enableinputdevices = abschnitt <> ""
        If enableinputdevices Then ini &= banner("Input devices") & abschnitt

        '********************************* Display *********************************
        abschnitt = ""
        If resolution <> "" Then
            abschnitt &= "Resolution=" & resolution & wo("Refresh", dis_refresh) & wo("Rotate", dis_rotate) _
                & wo("Gamma_R", num(rgamma)) & wo("Gamma_G", num(ggamma)) & wo("Gamma_B", num(bgamma)) & vbCrLf
        End If
        If resolution_Mon2 <> "" Then
            abschnitt &= "Screen=2 Resolution=" & resolution_Mon2 & wo("Refresh", dis_refresh_Mon2) & wo("Rotate", dis_rotate_Mon2) _
                & wo("Gamma_R", num(rgamma_Mon2)) & wo("Gamma_G", num(ggamma_Mon2)) & wo("Gamma_B", num(bgamma_Mon2)) & vbCrLf
        End If
        If CheckBox44.Checked Then
            abschnitt &= "DualHead=yes" & wo("MainScreen", dualprimaryscreen) & wo("Orientation", dualmonitormode)
            If voll Then abschnitt &= wo("ManualOverride", ja(CheckBox137)) & wo("Taskbar", dualtaskbar) & wo("Align", dualalign)
            abschnitt &= vbCrLf
        End If
        If voll Then
            abschnitt &= wk("DeskColor", deskcolor)
            If desktop <> "" Then abschnitt &= "Desktop=" & qt(desktop) & wo("Layout", desk_layout) & vbCrLf
            If screensaver <> "" Then
                abschnitt &= "ScreenSaver=" & num(Val(screensaver)) & wo("LockTerminal", idx(ComboBox45, lock_term)) & wo("Type", idx(ComboBox27, scr_type)) & wo("Image", scr_image) & vbCrLf
            End If
            abschnitt &= wk("DPMS", ja(CheckBox45))
        End If
        abschnitt &= wk("DesktopColorDepth", deskColorDepth)
        enabledisplay = abschnitt <> ""
        If enabledisplay Then ini &= banner("Display") & abschnitt

        '********************************* Time *********************************
        abschnitt = ""
        If timeserver <> "" Then abschnitt &= "TimeServer=" & qt(timeserver) & wo("GetBiosDT", ja(CheckBox106)) & vbCrLf
        abschnitt &= wk("TimeFormat", timeformat) & wk("DateFormat", dateformat)
        ' TimeZone with daylight saving: start/end as MMWWDD (month, week of month with 05 for the
        ' last, day of week with 01 for Monday), taken from the positions of the list entries.
        If TimeZone <> "" Then
            timezonestring = "TimeZone=" & qt(TimeZone) & " ManualOverride=yes"
            If CheckBox22.Checked Then
                timezonestring &= " Daylight=yes" & wo("Start", monat(ComboBox17, ComboBox19, ComboBox20)) & wo("End", monat(ComboBox18, ComboBox22, ComboBox21))
            End If
            timezonestring &= wo("TimeZoneName", TimeZoneName) & wo("DaylightName", DaylightName)
            abschnitt &= timezonestring & vbCrLf
        End If
        enabletime = abschnitt <> ""
        If enabletime Then ini &= banner("Time") & abschnitt

        '********************************* Network *********************************
        abschnitt = ""
        If voll Then abschnitt &= wk("EthernetSpeed", ethernetspeed) & wk("MTU", MTUsize) & wk("TcpTimeout", TCPTimeout) & wk("EnableIPv6", ja(CheckBox2)) & wk("EnableNetworkCheck", ja(CheckBox126)) & wk("EnableCDP", ja(CheckBox127))
        abschnitt &= wk("DisableWireless", ja(CheckBox3)) & wk("DisableEthernet", ja(CheckBox139)) & wk("WirelessPriority", ja(CheckBox140))
        If voll And (CheckBox138.Checked Or num(keepalive) <> "") Then abschnitt &= "EnableVPN=" & IIf(CheckBox138.Checked, "yes", "no") & wo("KeepAlive", num(keepalive)) & vbCrLf
        If termname <> "" Then abschnitt &= "TerminalName=" & qt(termname) & wo("Reboot", ja(CheckBox102)) & vbCrLf
        If voll Then
            abschnitt &= wk("SystemName", systemname) & wk("DNSTTL", num(dnsttl)) & wk("DHCPHostName", ja(CheckBox64))
            abschnitt &= wk("Community", community) & wk("DHCPExpire", dhcpexpire) & wk("DisableSNMP", ja(CheckBox95)) & wk("SerdenServer", serdenserver)
        End If
        If vdibroker <> "" Then abschnitt &= "VDIBroker=" & qt(vdibroker) & wo("AutoConnectList", vdiautoconnectlist) & vbCrLf
        abschnitt &= wk("ConnectionBroker", conbrokertype) & wk("VirtualCenter", virtualcenter) & wk("AutoSignoff", ja(CheckBox89))
        ' Sign-on, connection manager and server lists
        ' The sign-on list is hidden in Xenith mode, CheckBox86 (no domain field) is not.
        If voll And signon <> "" Then
            abschnitt &= "SignOn=" & signon & wo("DisableDomain", ja(CheckBox86)) & wo("MaxConnect", maxcon) & wo("ConnectionManager", conman) & wo("EnableOK", ja(CheckBox8)) & wo("DisableGuest", ja(CheckBox23)) _
                    & wo("DisableEdit", ja(CheckBox24)) & wo("LastUserName", ja(CheckBox41)) & wo("RequireSmartCard", ja(CheckBox112)) _
                    & wo("SaveLastDomainUser", ja(CheckBox101)) & wo("SCRemovalBehavior", ScRemovalBehav) & wo("IconGroupStyle", icongroup) & wo("DefaultINI", defaultini) & vbCrLf
        Else
            abschnitt &= wk("DisableDomain", ja(CheckBox86))
        End If
        abschnitt &= wk("DomainList", domainlist)
        If voll Then abschnitt &= wk("DefaultUser", defaultuser) & wk("DefaultPassword", defpassword)
        If voll And SelectSrvList <> "" Then abschnitt &= "SelectServerList=" & qt(SelectSrvListTyp) & wo("List", SelectSrvList) & vbCrLf
        If voll And passwordserver <> "" Then
            abschnitt &= "PasswordServer=" & qt(passwordserver) & wo("Protocol", pwdsrvprotocol) & wo("Encryption", pwdsrvencryption) & wo("AccountSelfService", ja(CheckBox141)) & vbCrLf
        End If
        If voll And (CheckBox122.Checked Or select_group_name & select_group_description <> "") Then
            abschnitt &= "Select_Group=" & IIf(CheckBox122.Checked, "yes", "no") & wo("Name", select_group_name) & wo("Description", select_group_description) & vbCrLf
        End If
        ' VNC shadowing
        abschnitt &= wk("MaxVNCD", IIf(CheckBox109.Checked, "1", ""))
        If vncpass <> "" Then abschnitt &= "VncPassword=" & qt(vncpass) & wo("Encrypt", ja(CheckBox21)) & vbCrLf
        If vncprompt <> "" Then
            abschnitt &= "VncPrompt=" & vncprompt & wo(vncaccept, vnccounter) & wo("ViewOnly", ja(CheckBox46)) & wo("ActiveNotification", ja(CheckBox5)) & vbCrLf
        End If
        abschnitt &= wk("VNCD_8bits", ja(CheckBox143)) & wk("VNCD_Zlib", ja(CheckBox144))
        ' DHCP option numbers that replace the standard ones
        If voll And (CheckBox7.Checked Or dhcpremap) Then
            dhcpremapstring = wo("FileServer", dhcpfileserver) & wo("RootPath", dhcprootpath) & wo("FtpUserName", dhcpftpuser) & wo("FtpPassWord", dhcpftppassword) _
                & wo("RapportServer", dhcprapportserver) & wo("RapportPort", dhcprapportport) & wo("PnliteServer", dhcppnlite) & wo("DomainList", dhcpdomain) _
                & wo("VDIBroker", dhcpvdibroker) & wo("RapportSecurePort", dhcpwdmsecureport) & wo("DisableOption12", ja(CheckBox50))
            If CheckBox7.Checked Or dhcpremapstring <> "" Then abschnitt &= "DHCPOptionsRemap=" & IIf(CheckBox7.Checked, "yes", "no") & dhcpremapstring & vbCrLf
            If dhcpvendorid <> "" Then abschnitt &= "DHCPVendorID=" & qt(dhcpvendorid) & wo("ParseVendorInfo", ja(CheckBox40)) & vbCrLf
            If dhcpuserid <> "" Then abschnitt &= "DHCPUserClassID=" & qt(dhcpuserid) & wo("ParseUserInfo", ja(CheckBox87)) & vbCrLf
        End If
        enablenetwork = abschnitt <> ""
        If enablenetwork Then ini &= banner("Network") & abschnitt

        '********************************* Services *********************************
        abschnitt = ""
        If voll Then
            abschnitt = dienst("snmpd", CheckBox56) & dienst("thinprint", CheckBox57) & dienst("vncd", CheckBox58) & dienst("wdm", CheckBox59) & dienst("lpd", CheckBox107)
            If disport <> "" Then abschnitt &= "Service=" & disport & " Disable=yes" & vbCrLf
        End If
        enableservices = abschnitt <> ""
        If enableservices Then ini &= banner("Services") & abschnitt

        '********************************* Troubleshooting *********************************
        abschnitt = ""
        If voll Then
            abschnitt = wk("EnableTrouble", ja(CheckBox10)) & wk("SaveSysLog", savesyslog) & wk("TcpDump", ja(CheckBox116)) & wk("EnableLog", ja(CheckBox117)) _
                & wk("EnableCoreDump", ja(CheckBox118)) & wk("EnablePing", ja(CheckBox119))
        End If
        enabletrouble = abschnitt <> ""
        If enabletrouble Then ini &= banner("Troubleshooting") & abschnitt

        '********************************* Printing *********************************
        abschnitt = ""
        If voll Then abschnitt &= wk("PrinterMap", printermapfile) & wk("DefaultSMBUser", defsmbuser) & wk("DefaultSMBPassword", defsmbpassword) & wk("DefaultSMBDomain", defsmbdomain) & wk("PrinterAutoInstall", ja(CheckBox63))
        If printerport <> "" Then
            localstring = "Printer=" & printerport & wo("Name", printername) & wo("PrinterID", printerid) & wo("Class", printerclass) _
                & wo("Enabled", ja(CheckBox28)) & wo("EnableLPD", ja(CheckBox29))
            abschnitt &= localstring & vbCrLf
        End If
        If lpdhosts <> "" Then
            lpdstring = "NetworkPrinter=" & lpdhosts & "/" & lpdqueue & wo("Port", lpdport) & wo("LocalName", lpdlocalname) & wo("PrinterID", lpdprinterid) _
                & wo("Class", tpclass) & wo("Enabled", ja(CheckBox27))
            If voll Then lpdstring &= wo("SpoolSize", num(lpdspoolsize))
            abschnitt &= lpdstring & vbCrLf
        End If
        If smbhost <> "" Then
            smbstring = "SMBPrinter=\\" & smbhost & "\" & smbprintername & wo("Port", smbport) & wo("LocalName", smblocalname) & wo("PrinterID", smbprinterid) _
                & wo("Class", smbclass) & wo("Enabled", ja(CheckBox31)) & wo("Domain", smbdomain)
            ' With CheckBox17/CheckBox93 ticked the user name/password are written encoded.
            If CheckBox17.Checked And smbuser <> "" Then smbstring &= wo("Username-Enc", nfuse(smbuser)) Else smbstring &= wo("Username", smbuser)
            If CheckBox93.Checked And smbpassword <> "" Then smbstring &= wo("Password-Enc", nfuse(smbpassword)) Else smbstring &= wo("Password", smbpassword)
            abschnitt &= smbstring & vbCrLf
        End If
        If voll Then
            abschnitt &= wk("DefaultPrinter", defaultprinter)
            If CheckBox20.Checked Or thinprintport & thinprintpksize <> "" Then
                thinprintstr = "ThinPrintEnable=" & IIf(CheckBox20.Checked, "yes", "no") & wo("Port", thinprintport) & wo("PkSize", thinprintpksize)
                abschnitt &= thinprintstr & vbCrLf
            End If
        End If
        enableprinting = abschnitt <> ""
        If enableprinting Then ini &= banner("Printing") & abschnitt

        '********************************* Wireless *********************************
        abschnitt = ""
        If ssid <> "" Then
            ' With CheckBox120 ticked the WEP keys are written encoded (KeyNEnc).
            wtoswireless = "Device=Wireless SSID=" & qt(ssid) & wo("Mode", mode) & wo("Channel", channel) & wo("WepKey", wepkey) _
                & wepschluessel(1, wepkey1) & wepschluessel(2, wepkey2) & wepschluessel(3, wepkey3) & wepschluessel(4, wepkey4) _
                & wo("RoamingSensitive", roamingsense) & wo("ScanChannels", scanchannel) & wo("Algorithm", algorithm)
            abschnitt &= wtoswireless & vbCrLf
        End If
        ieeeString = wo("Network", ieeenetwork) & wo("Access", ieeeaccess) & wo("EAP", ieeeEap) & wo("PeapType", ieeePeapType) & wo("PeapUser", ieeePeapUser) _
            & wo("PeapPassword", ieeePeapPassword) & wo("PeapDomain", ieeePeapDomain) & wo("LeapUser", ieeeleapusername) & wo("LeapPassword", ieeeleappassword) _
            & wo("TlsCert", ieeeeaptlscert) & wo("TlsPassword", ieeeeaptlspassword) & wo("GtcUser", ieeeeapgtcusername) & wo("GtcPassword", ieeeeapgtcpassword) _
            & wo("WPAPassphrase", ieeewpapass) & wo("WPA2Passphrase", ieeewpa2pass) & wo("WPAEncryption", ieeewpaencrypt) _
            & wo("ValidateServer", ja(CheckBox96)) & wo("FastReconnect", ja(CheckBox97)) & wo("AutoConnect", ja(CheckBox98)) & wo("SingleSignOn", ja(CheckBox99))
        If voll And (CheckBox30.Checked Or ieeeString <> "") Then abschnitt &= "IEEE8021X=" & IIf(CheckBox30.Checked, "yes", "no") & ieeeString & vbCrLf
        enablewireless = abschnitt <> ""
        If enablewireless Then ini &= banner("Wireless") & abschnitt

        '********************************* ICA global *********************************
        abschnitt = wk("PNLiteServer", pnliteserver) & wk("AutoConnectList", PNAutoConnect) & wk("PNTimeout", PNTimeout)
        If voll Then
            abschnitt &= wk("ICABrowsing", icabrowsing)
            If CheckBox70.Checked Then abschnitt &= "Seamless=yes" & wo("HideTaskbar", idx(ComboBox62, hidetaskbar)) & wo("FullscreenReserved", ja(CheckBox49)) & vbCrLf
            abschnitt &= wk("Alternate", ja(CheckBox1)) & wk("ProgressiveDisplay", ja(CheckBox65)) & wk("FontSmoothing", ja(CheckBox68)) & wk("Flash", ja(CheckBox71)) _
                & wk("MMR", ja(CheckBox72)) & wk("EnableRTME", ja(CheckBox73)) & wk("HDXWebcam", ja(CheckBox74)) & wk("ZLKeyboard", ja(CheckBox103)) _
                & wk("ZLMouse", ja(CheckBox124))
        End If
        abschnitt &= wk("ReconnectAtLogon", idx(ComboBox61, reconlog)) & wk("ReconnectFromButton", idx(ComboBox60, reconbutton)) & wk("PNAutoRefresh", ja(CheckBox123)) & wk("Request32bitICAIcons", Request32bitICAIcons)
        ' Desktop mode of published desktops; DiskMapTo=Z is CheckBox48, other letters TextBox58.
        If pndesktopmodeset Then
            pnliteStr = wo("OnDesktop", On_Desktop) & wo("DesktopModeScreen", pndesktopscreen) & wo("BufferCount", BufferCount) & wo("SysMenu", SysMenu) _
                & wo("AudioQualityMode", audioqualitymode) & wo("DesktopModeFullScreen", ja(CheckBox4)) & wo("ZeroLaunch", ja(CheckBox111)) _
                & wo("ZeroDesktop", ja(CheckBox115))
            If CheckBox48.Checked Then pnliteStr &= " DiskMapTo=Z" Else pnliteStr &= wo("DiskMapTo", driveletterseq)
            If pnliteStr <> "" Then abschnitt &= "SessionConfig=ICA" & pnliteStr & vbCrLf
        End If
        enableicaglobal = abschnitt <> ""
        If enableicaglobal Then ini &= banner("ICA") & abschnitt

        '********************************* Session defaults *********************************
        abschnitt = ""
        If voll Then
            generalsessionstring = wo("UnmapPrinters", ja(CheckBox11)) & wo("UnmapSerials", ja(CheckBox25)) & wo("MapDisks", ja(CheckBox26)) _
                & wo("DiskReadOnly", ja(CheckBox61)) & wo("SmartCards", ja(CheckBox39)) & wo("UnmapUSB", ja(CheckBox60)) & wo("LocalCopy", ja(CheckBox6)) _
                & wo("UnmapClipboard", ja(CheckBox94)) & wo("FontSmoothing", ja(CheckBox100)) & wo("Reducer", ja(CheckBox104)) & wo("LowBand", ja(CheckBox105)) _
                & wo("Cheetah", ja(CheckBox110)) & wo("SessionReliability", ja(CheckBox131)) & wo("MapUSB", ja(CheckBox146)) _
                & wo("MouseQueueTimer", num(gen_mouseQtimer)) & wo("DisableSound", Gen_Disable_Sound) _
                & wo("VDAPortRangeStart", VdaPortRangeStart) & wo("VDAPortRangeEnd", VdaPortRangeEnd)
            If generalsessionstring <> "" Then abschnitt &= "SessionConfig=ALL" & generalsessionstring & vbCrLf
            GlobalRDPSession = wo("DefaultColor", defaultrdpcolor) & wo("MaxBmpCache", rdpmaxbmpcache) & wo("EnableNLA", ja(CheckBox129))
            If GlobalRDPSession <> "" Then abschnitt &= "SessionConfig=RDP" & GlobalRDPSession & vbCrLf
        End If
        enablegeneralsession = abschnitt <> ""
        If enablegeneralsession Then ini &= banner("Session defaults") & abschnitt

        '********************************* TCX, USB *********************************
        abschnitt = ""
        If voll Then
            abschnitt = wk("TCXLicense", tcxlicense) & wk("MMRScale", mmrscale) & wk("TCXMMR", ja(CheckBox66)) & wk("TCXAudio", ja(CheckBox67))
            ' USB device classes redirected to the session
            zeile = wo("Audio", ja(CheckBox75)) & wo("CDC", ja(CheckBox76)) & wo("HID", ja(CheckBox77)) & wo("Physical", ja(CheckBox78)) _
                & wo("Image", ja(CheckBox79)) & wo("Printer", ja(CheckBox80)) & wo("MassStorage", ja(CheckBox81)) & wo("Hub", ja(CheckBox82)) _
                & wo("CDCData", ja(CheckBox83)) & wo("SmartCard", ja(CheckBox84)) & wo("Video", ja(CheckBox85))
            If zeile <> "" Then abschnitt &= "USBRedirect=yes" & zeile & vbCrLf
            ' One device by vendor, product, class, subclass and protocol, forced to the session
            ' (CheckBox113) or kept local (CheckBox114).
            If TextBox73.Text <> "" Then
                zeile = vendorid & "," & productid & "," & usbclass & "," & usbsubclass & "," & usbprotocol
                abschnitt &= "Device=vusb" & wo("Type", RedirectionType) & wo("ForceRedirect", IIf(CheckBox113.Checked, zeile, "")) & wo("ForceLocal", IIf(CheckBox114.Checked, zeile, "")) _
                    & wo("Device", IIf(CheckBox113.Checked Or CheckBox114.Checked, "", zeile)) & vbCrLf
            End If
        End If
        enableTCX = abschnitt <> ""
        If enableTCX Then ini &= banner("TCX") & abschnitt

        '********************************* Sessions *********************************
        If voll Then
            For Each ica As GlobalVar.ica In GlobalVar.globalicaArray
                ini &= verbindung("ICA", New String() {"Description", ica.description, "Host", ica.host, "Application", ica.application, _
                    "BrowserIP", ica.browser, "Command", ica.command, "Icon", ica.icon, "AutoConnect", ica.autoconnectwtos, "Reconnect", ica.reconnect, _
                    "Encryption", ica.encryption, "Colors", ica.colors, "Resolution", ica.resolution, "LogonMode", ica.logonmode, _
                    IIf(ica.encryptuser, "Username-Enc", "Username"), ica.username, IIf(ica.encryptpass, "Password-Enc", "Password"), ica.password, _
                    "Domain", ica.domain, "Directory", ica.directory, "KeepAlive", ica.keepalive, "MouseQueueTimer", ica.mouseqtimer, _
                    "Fullscreen", jn(ica.fullscreen), "UniSession", jn(ica.unisession), "Reducer", jn(ica.reducer), "LowBand", jn(ica.bandwidth), _
                    "HttpBrowsing", jn(ica.httpbrowsing), "Alternate", jn(ica.alternate), "SessionReliability", jn(ica.sessionreliability), _
                    "UnmapPrinters", jn(ica.unmapprinter), "UnmapSerials", jn(ica.unmapserial), "SmartCards", jn(ica.smartcard), _
                    "MapUSBDevices", jn(ica.mapusbdev), "MapUSBUnderZ", jn(ica.mapusbunderz), "DisableSound", jn(ica.disablesound), _
                    "UnmapUSB", jn(ica.unmapusb), "Cheetah", jn(ica.cheetah), "AppendName", jn(ica.appendname), "OffScreen", jn(ica.icaoffscreen), _
                    "BranchRepeater", jn(ica.branchrepeater), "UnmapClipboard", jn(ica.unmapclip), "FontSmoothing", jn(ica.fontsmoothing), _
                    "LocalCopy", jn(ica.localcopy)})
            Next
        End If
        If voll Then
            For Each rd As GlobalVar.rdp In GlobalVar.globalrdpArray
                experienceres = IIf(rd.wallpaper, 1, 0) + IIf(rd.content, 2, 0) + IIf(rd.animation, 4, 0) + IIf(rd.theme, 8, 0)
                ini &= verbindung("RDP", New String() {"Description", rd.description, "Host", rd.host, "Command", rd.command, "Icon", rd.icon, _
                    "AutoConnect", rd.autoconnect, "Reconnect", rd.reconnect, "Colors", rd.colors, "Resolution", rd.resolution, _
                    IIf(rd.encryptuser, "Username-Enc", "Username"), rd.username, IIf(rd.encryptpass, "Password-Enc", "Password"), rd.password, _
                    "Domain", rd.domain, "Directory", rd.directory, "KeepAlive", rd.keepalive, "MouseQueueTimer", rd.mouseqtimer, _
                    "DisableSound", rd.disablesound, "AudioQuality", rd.audioquality, "Experience", IIf(experienceres > 0, CStr(experienceres), ""), _
                    "Fullscreen", jn(rd.fullscreen), "UniSession", jn(rd.unisession), "Reducer", jn(rd.reducer), "LowBand", jn(rd.bandwidth), _
                    "FontSmoothing", jn(rd.fontsmoothing), "RDPLogonBox", jn(rd.rdplogonbox), "Console", jn(rd.console), _
                    "UnmapPrinters", jn(rd.unmapprinter), "UnmapSerials", jn(rd.unmapserial), "SmartCards", jn(rd.smartcard), _
                    "MapUSBDevices", jn(rd.mapusbdev), "UnmapUSB", jn(rd.unmapusb), "Cheetah", jn(rd.cheetah), "UnmapClipboard", jn(rd.unmapclip), _
                    "AudioRecord", jn(rd.audiorec), "LocalCopy", jn(rd.localcopy)})
            Next
        End If

        ' OpenMode.Output replaces a work file left over from an earlier run.
        filenumber = FreeFile()
        FileOpen(filenumber, ausgabe, OpenMode.Output, OpenAccess.Write, OpenShare.LockWrite)
        Print(filenumber, ini)
        FileClose(filenumber)

        If displayconf = False Then
            System.IO.File.Copy(ausgabe, ausgabepfad, True)
            System.IO.File.Delete(ausgabe)
            If GlobalVar.guilanguage = "en-US" Then : MessageBox.Show("The file wnos.ini was successfully created in folder " & filepath, "Save") : End If
            If GlobalVar.guilanguage = "de" Then : MessageBox.Show("Die Datei wnos.ini wurde erfolgreich im Ordner " & filepath & " gespeichert", "Speichern") : End If
        End If
    End Sub

    ''' <summary>A line "Key=value" with its line end, or nothing for an empty value.</summary>
    Private Function wk(ByVal schluessel As String, ByVal wert As String) As String
        If wert = "" Then Return ""
        Return schluessel & "=" & qt(wert) & vbCrLf
    End Function

    ''' <summary>An option " Key=value" for the same line, or nothing for an empty value or key.</summary>
    Private Function wo(ByVal schluessel As String, ByVal wert As String) As String
        If wert = "" Or schluessel = "" Then Return ""
        Return " " & schluessel & "=" & qt(wert)
    End Function

    ''' <summary>A value with a space is written in double quotes.</summary>
    Private Function qt(ByVal wert As String) As String
        If wert Is Nothing Then Return ""
        If wert.Contains(" ") Then Return Chr(34) & wert & Chr(34)
        Return wert
    End Function

    Private Function ja(ByVal box As CheckBox) As String
        If box.Checked Then Return "yes"
        Return ""
    End Function

    Private Function jn(ByVal wert As Boolean) As String
        If wert Then Return "yes"
        Return ""
    End Function

    ''' <summary>A number from a spin box; 0 (its start value) counts as not set.</summary>
    Private Function num(ByVal wert As String) As String
        If Val(wert) = 0 Then Return ""
        Return wert
    End Function

    ''' <summary>The position of the chosen entry in its list, as the format numbers it.</summary>
    Private Function idx(ByVal box As ComboBox, ByVal wert As String) As String
        If wert = "" OrElse box.Items.IndexOf(wert) < 0 Then Return ""
        Return CStr(box.Items.IndexOf(wert))
    End Function

    Private Function banner(ByVal titel As String) As String
        Return vbCrLf & ";*************************************************************" & vbCrLf _
            & ";* " & titel & vbCrLf & ";*************************************************************" & vbCrLf
    End Function

    Private Function bootletter(ByVal laufwerk As String) As String
        Select Case laufwerk
            Case "Hard Disk" : Return "H"
            Case "USB" : Return "U"
            Case "PXE - LAN" : Return "P"
        End Select
        Return ""
    End Function

    ''' <summary>MMWWDD from the month, week and day lists (positions counted from 1).</summary>
    Private Function monat(ByVal mm As ComboBox, ByVal ww As ComboBox, ByVal dd As ComboBox) As String
        If mm.SelectedIndex < 0 Or ww.SelectedIndex < 0 Or dd.SelectedIndex < 0 Then Return ""
        Return Format(mm.SelectedIndex + 1, "00") & Format(ww.SelectedIndex + 1, "00") & Format(dd.SelectedIndex + 1, "00")
    End Function

    Private Function dienst(ByVal name As String, ByVal box As CheckBox) As String
        If box.Checked Then Return "Service=" & name & " Disable=yes" & vbCrLf
        Return ""
    End Function

    Private Function wepschluessel(ByVal nr As Integer, ByVal wert As String) As String
        If CheckBox120.Checked And wert <> "" Then Return wo("Key" & nr & "Enc", nfuse(wert))
        Return wo("Key" & nr, wert)
    End Function

    ''' <summary>A session block: "Connect=TYPE \", then one "Key=value \" line for each pair
    ''' (name, value) with a value; the last line has no continuation mark.</summary>
    Private Function verbindung(ByVal typ As String, ByVal paare() As String) As String
        Dim zeilen As String = vbCrLf & "Connect=" & typ
        For k As Integer = 0 To paare.Length - 2 Step 2
            If paare(k + 1) <> "" Then zeilen &= " \" & vbCrLf & vbTab & paare(k) & "=" & qt(paare(k + 1))
        Next
        Return zeilen & vbCrLf
    End Function

    ''' <summary>Encodes a user name or password for the format's ...-Enc keys (SysInfo).</summary>
    Private Function nfuse(ByVal klartext As String) As String
        Dim enc As System.Text.Encoding = System.Text.Encoding.Default
        Dim bytes As Byte() = enc.GetBytes(klartext)
        Dim output(133) As Byte
        NFuseEncode(bytes, bytes.Length, output)
        Return Replace(enc.GetString(output), Chr(0), "")
    End Function

    ''' <summary>Decodes a value of a ...-Enc key (SysInfo).</summary>
    Private Function nfusedecode(ByVal verschluesselt As String) As String
        Dim enc As System.Text.Encoding = System.Text.Encoding.Default
        Dim bytes As Byte() = enc.GetBytes(verschluesselt.ToUpper)
        Dim output(133) As Byte
        NFuseDecode(bytes, bytes.Length, output)
        Return Replace(enc.GetString(output), Chr(0), "")
    End Function

    ''' <summary>
    ''' The keyboards of ComboBox28 and their codes in the format's Language key. With zucode the
    ''' name gives its code, else the code gives its name; an unknown one comes back unchanged.
    ''' </summary>
    Private Function tastatur(ByVal wert As String, ByVal zucode As Boolean) As String
        Dim liste() As String = {"Arabic|Ar", "Belgian Dutch|Bl", "Belgian French|Bf", "Brazilian|Br", "Bulgarian|Bu", "Canadian French|Fr_ca", _
            "Canadian Multilingual|Ca_ml", "Chinese (Simplified)|Gb", "Chinese (Traditional)|Big5", "Croatian|Cr", "Czech|Cz", "Danish|Dk", _
            "Dutch|Nl", "English (3270)|Us_3270", "English (5250)|Us_5250", "English (UK)|Uk", "English (US)|Us", "English (US International)|Us_intl", _
            "Estonian|Et", "Finnish|Fi", "French|Fr", "French (Swiss)|Fr_sw", "German|Ge", "German (IBM)|Ge_ibm", "German (Swiss)|Ge_sw", _
            "Greek|Gr", "Hebrew|He", "Hungarian|Hu", "Icelandic|Ic", "Italian|It", "Italian (142)|It_142", "Japanese|Jp", "Korean|Ko", _
            "Latin American|La", "Latvian|Lv", "Lithuanian|Lt", "Macedonian|Ma", "Norwegian|No", "Polish (214)|Pl", "Polish (Programmers)|Pl_pr", _
            "Portuguese|Po", "Portuguese (Brazil)|Po_br", "Romanian|Ro", "Russian|Ru", "Serbian (Cyrillic)|Sr_cy", "Serbian (Latin)|Sr_la", _
            "Slovak|Sk", "Slovak (Qwerty)|Sk_qw", "Slovenian|Sl", "Spanish|Sp", "Spanish (Variation)|Sp_va", "Swedish|Sw", "Thai|Th", _
            "Turkish|Tr", "Turkish (F)|Tr_f", "Ukrainian|Ua", "United States (Dvorak)|Us_dv", "Vietnamese|Vi"}
        For Each eintrag As String In liste
            Dim teile() As String = eintrag.Split("|"c)
            If zucode And teile(0) = wert Then Return teile(1)
            If Not zucode And teile(1).ToLower = wert.ToLower Then Return teile(0)
        Next
        Return wert
    End Function
End Class
