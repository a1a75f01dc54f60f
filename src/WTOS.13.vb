Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ClearAll()
    End Sub

    Private Sub DisplayLoadedFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayLoadedFileToolStripMenuItem.Click
        If readfile = True Then
            Dim sr As New System.IO.StreamReader(OpenFileDialog1.FileName)
            Dim content As String = sr.ReadToEnd
            sr.Close()
            Dim displayread As New Display_opened_file(content)
            displayread.ShowDialog()
        Else
            If GlobalVar.guilanguage = "en-US" Then MessageBox.Show("No file has been opened")
            If GlobalVar.guilanguage = "de" Then MessageBox.Show("Es wurde keine Datei geöffnet")
        End If
    End Sub

    Private Sub DisplayConfiguredFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayConfiguredFileToolStripMenuItem.Click
        ' Both flags are set only while generate() writes the work file and it is shown.
        displayconf = True
        GlobalVar.displaywnos = True
        generate()
        Dim sr As New System.IO.StreamReader(ausgabe)
        Dim content As String = sr.ReadToEnd
        sr.Close()
        Dim displaygen As New Display_configured_file(content)
        displaygen.ShowDialog()
        displayconf = False
        GlobalVar.displaywnos = False
    End Sub

    ''' <summary>
    ''' Asks through Clear_all unless opendialog is set (Open has decided already), then, when
    ''' newconfig is True, empties every setting of the form, the fields behind them and both
    ''' session lists with their arrays and counters. The database connection on the DDC lite tab
    ''' is kept. From New, newconfig is reset here; from Open it stays True until the file is read.
    ''' </summary>
    Private Sub ClearAll()
        If opendialog = False Then
            Dim c As New Clear_all()
            c.ShowDialog()
            c = Nothing
        End If
        If GlobalVar.newconfig = True Then
            ' Emptying a control raises its handler, which empties the field it fills. Some
            ' handlers fill a box emptied before them (CheckBox33 the privilege): a second pass.
            leeren(TabControl1)
            leeren(TabControl1)
            ListView1.Items.Clear()
            ListView2.Items.Clear()
            GlobalVar.globalicaArray.Clear()
            GlobalVar.globalrdpArray.Clear()
            GlobalVar.wtos_ica_index = 0
            GlobalVar.wtos_rdp_index = 0
            ' Fields that their handlers do not empty with the control.
            filepath = ""
            vendorid = "" : productid = "" : usbclass = "" : usbsubclass = "" : usbprotocol = ""
            VdaPortRangeStart = "" : VdaPortRangeEnd = "" : vnccounter = "" : noticetimeout = ""
            pfxPassword_enc = "" : adminusername_enc = "" : adminpassword_enc = ""
            firstbootdrive = "" : secondbootdrive = "" : thirdbootdrive = ""
            pndesktopmodeset = False
            generalsessionsettings = False
            dhcpremap = False
            ethernetenable = False
            disservice = False
            localprinter = False
            lpdprinter = False
            smbprinter = False
            ParseVendorInfo = False
            ParseUserInfo = False
            displayconf = False
        End If
        If opendialog = False Then
            GlobalVar.newconfig = False
        End If
    End Sub

    Private Sub leeren(ByVal behaelter As Control)
        For Each c As Control In behaelter.Controls
            If c Is DDClite Then Continue For
            If TypeOf c Is TextBox Or TypeOf c Is MaskedTextBox Then c.Text = ""
            If TypeOf c Is ComboBox Then
                CType(c, ComboBox).SelectedIndex = -1
                c.Text = ""
            End If
            If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = False
            If TypeOf c Is NumericUpDown Then CType(c, NumericUpDown).Value = CType(c, NumericUpDown).Minimum
            leeren(c)
        Next
    End Sub

    ''' <summary>
    ''' Reads a wnos.ini into the form: the one chosen in Open, or the database's work file
    ''' c:\wnosini.tmp while DB_Read_Config is set. Lines starting with ";" or "#" are comments; a
    ''' line ending in "\" goes on in the next one. Each line holds "Key=value" pairs (a value in
    ''' double quotes may hold spaces); the first pair names the setting, the others are its
    ''' options. Keys are compared in lower case, values kept as written. Connect=ICA and
    ''' Connect=RDP blocks become sessions in the lists and arrays. Unknown keys are skipped.
    ''' </summary>
    Private Sub wnos_read()
        Dim datei As String = ""
        Dim zeilen() As String
        Dim zeile As String
        Dim lesen As Boolean = False

        If DB_Read_Config Then
            datei = "c:\wnosini.tmp"
            lesen = True
        Else
            readfile = False
            OpenFileDialog1.InitialDirectory = settings_path
            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                readfile = True
                lesen = True
                datei = OpenFileDialog1.FileName
            End If
        End If
        If Not lesen Then Exit Sub

        Dim sr As New System.IO.StreamReader(datei)
        zeilen = sr.ReadToEnd.Replace(vbCr, "").Split(vbLf)
        sr.Close()
        zeile = ""
        For Each teil As String In zeilen
            If teil.TrimStart.StartsWith(";") Or teil.TrimStart.StartsWith("#") Then Continue For
            zeile &= " " & teil.Trim
            If zeile.EndsWith("\") Then
                zeile = zeile.Substring(0, zeile.Length - 1)
                Continue For
            End If
            wnos_zeile(paare(zeile))
            zeile = ""
        Next
        If zeile <> "" Then wnos_zeile(paare(zeile))
    End Sub

    ''' <summary>Splits a line into its "Key=value" pairs; quotes group a value and are removed.</summary>
    Private Function paare(ByVal zeile As String) As List(Of String())
        Dim liste As New List(Of String())
        Dim wort As String = ""
        Dim inquote As Boolean = False
        For Each zeichen As Char In zeile & " "
            If zeichen = Chr(34) Then
                inquote = Not inquote
            ElseIf zeichen = " "c And Not inquote Then
                If wort.Contains("=") Then liste.Add(New String() {wort.Substring(0, wort.IndexOf("=")).ToLower, wort.Substring(wort.IndexOf("=") + 1)})
                wort = ""
            Else
                wort &= zeichen
            End If
        Next
        Return liste
    End Function

    Private Sub wnos_zeile(ByVal liste As List(Of String()))
        If liste.Count = 0 Then Exit Sub
        Dim haupt As String = liste(0)(0)
        If haupt = "connect" Then
            sitzung(liste)
            Exit Sub
        End If
        For k As Integer = 0 To liste.Count - 1
            If k = 0 Then
                wnos_wert(haupt, liste(k)(1))
            Else
                wnos_wert(haupt & "." & liste(k)(0), liste(k)(1))
            End If
        Next
    End Sub

    ''' <summary>Puts one value into its control; schluessel is "key" or "setting.option".</summary>
    Private Sub wnos_wert(ByVal schluessel As String, ByVal wert As String)
        Dim j As Boolean = wert.ToLower = "yes"
        Select Case schluessel
            '****************** General
            Case "autoload"
                For Each eintrag As String In ComboBox1.Items
                    If eintrag = wert Or eintrag.StartsWith(wert & " ") Then ComboBox1.Text = eintrag
                Next
            Case "fileserver" : TextBox1.Text = wert
            Case "fileserver.username" : TextBox76.Text = wert
            Case "fileserver.password" : TextBox77.Text = wert
            Case "rootpath" : TextBox2.Text = wert
            Case "rapportserver" : TextBox3.Text = wert
            Case "rapportserver.retry" : TextBox79.Text = wert
            Case "enablelocal" : CheckBox15.Checked = j
            Case "loadpkg" : CheckBox130.Checked = j
            Case "s10flash" : TextBox62.Text = wert
            Case "platform" : ComboBox70.Text = wert
            Case "platform.firmware" : TextBox102.Text = wert
            Case "platform.bios" : TextBox103.Text = wert
            Case "privilege" : ComboBox33.Text = wert
            Case "privilege.lockdown" : CheckBox32.Checked = j
            Case "privilege.hideppp" : CheckBox33.Checked = j
            Case "privilege.hidepn" : CheckBox34.Checked = j
            Case "privilege.hidesysinfo" : CheckBox35.Checked = j
            Case "privilege.hideconnectionmanager" : CheckBox36.Checked = j
            Case "privilege.enablenetworktest" : CheckBox37.Checked = j
            Case "privilege.showdisplaysettings" : ComboBox58.Text = wert
            Case "privilege.suppresstaskbar" : ComboBox76.Text = wert
            Case "privilege.enablekeyboardmousesettings" : CheckBox47.Checked = j
            Case "privilege.enabletrouble" : CheckBox88.Checked = j
            Case "privilege.disableterminalname" : CheckBox92.Checked = j
            Case "adminmode" : CheckBox43.Checked = j
            Case "adminmode.admin-username" : TextBox52.Text = wert
            Case "adminmode.admin-password" : TextBox53.Text = wert
            Case "adminmode.admin-username-enc" : TextBox54.Text = wert
            Case "adminmode.admin-password-enc" : TextBox55.Text = wert
            Case "enablegkey" : CheckBox18.Checked = j
            Case "autopower" : CheckBox108.Checked = j
            Case "enableusbwakeup" : CheckBox125.Checked = j
            '****************** General 2
            Case "reboot.time" : TextBox101.Text = wert
            Case "userinipassword" : TextBox68.Text = wert
            Case "formurl" : TextBox37.Text = wert
            Case "fastdisconnectkey" : ComboBox10.Text = wert
            Case "inactive" : TextBox39.Text = wert
            Case "include" : TextBox40.Text = wert
            Case "hideip" : CheckBox16.Checked = j
            Case "showsysinfo" : CheckBox19.Checked = j
            Case "exit" : ComboBox55.Text = wert
            Case "locale" : ComboBox86.Text = wert
            Case "locale.loadfont" : CheckBox147.Checked = j
            Case "localelist" : TextBox120.Text = wert
            Case "device.volume" : NumericUpDown1.Value = Val(wert)
            Case "device.mute" : waehle(ComboBox8, wert)
            Case "device.mic_vol" : NumericUpDown14.Value = Val(wert)
            Case "device.mic_mute" : CheckBox142.Checked = wert = "1"
            Case "device.min_cache" : CheckBox145.Checked = wert = "1"
            Case "serialport" : ComboBox34.Text = wert
            Case "serialport.baud" : ComboBox35.Text = wert
            Case "serialport.parity" : ComboBox36.Text = wert
            Case "serialport.stop" : ComboBox37.Text = wert
            Case "serialport.size" : ComboBox38.Text = wert
            Case "serialport.flow" : ComboBox39.Text = wert
            Case "serialport.touch" : ComboBox40.Text = wert
            Case "serialport.touch_xyreverse" : ComboBox56.Text = wert
            Case "serialport.touch_type" : ComboBox48.Text = wert
            Case "serialcom" : TextBox107.Text = wert
            '****************** General 3
            Case "sysmode" : ComboBox83.Text = wert
            Case "sysmode.toolbar_disable", "toolbar_disable" : CheckBox128.Checked = j
            Case "sysmode.toolbar_disable_mouse", "toolbar_disable_mouse" : CheckBox132.Checked = j
            Case "sysmode.toolbar_clock", "toolbar_clock" : CheckBox133.Checked = j
            Case "sysmode.toolbar_autohide", "toolbar_autohide" : CheckBox134.Checked = j
            Case "sysmode.toolbar_stay", "toolbar_stay" : CheckBox135.Checked = j
            Case "sysmode.toolbar_zero_launch", "toolbar_zero_launch" : CheckBox136.Checked = j
            Case "sysmode.toolbar_delay", "toolbar_delay" : NumericUpDown7.Value = Val(wert)
            Case "sysmode.lightgray", "lightgray" : TextBox111.Text = wert
            Case "sysmode.midgray", "midgray" : TextBox110.Text = wert
            Case "sysmode.darkgray", "darkgray" : TextBox112.Text = wert
            Case "bootorder"
                Dim boxen() As ComboBox = {ComboBox153, ComboBox154, ComboBox155}
                For k As Integer = 0 To Math.Min(wert.Length, 3) - 1
                    Select Case wert.Substring(k, 1).ToUpper
                        Case "H" : boxen(k).Text = "Hard Disk"
                        Case "U" : boxen(k).Text = "USB"
                        Case "P" : boxen(k).Text = "PXE - LAN"
                    End Select
                Next
            Case "fixlicense" : ComboBox11.Text = wert
            Case "keeplicense" : CheckBox14.Checked = j
            Case "notice" : TextBox21.Text = wert
            Case "notice.timeout" : NumericUpDown4.Value = Val(wert)
            Case "notice.resizable" : CheckBox42.Checked = j
            Case "shutdowncounter"
                CheckBox12.Checked = True
                If wert = "0" Then
                    CheckBox62.Checked = True
                Else
                    CheckBox13.Checked = True
                    TextBox15.Text = wert
                End If
            Case "addcertificate" : TextBox20.Text = wert
            Case "addcertificate.password" : TextBox106.Text = wert
            Case "addcertificate.password-enc"
                TextBox106.Text = nfusedecode(wert)
                CheckBox121.Checked = True
            Case "delcertificate" : TextBox22.Text = wert
            '****************** Input devices
            Case "language" : ComboBox28.Text = tastatur(wert, False)
            Case "language.charset" : ComboBox57.Text = wert
            Case "imeon" : CheckBox9.Checked = j
            Case "languagebar" : CheckBox90.Checked = j
            Case "languagelist" : TextBox84.Text = wert
            Case "mousespeed" : waehle(ComboBox41, wert)
            Case "mouseswap" : waehle(ComboBox42, wert)
            Case "mousenewspeed" : NumericUpDown15.Value = Val(wert)
            Case "repeatdelay" : waehle(ComboBox43, wert)
            Case "repeatrate" : waehle(ComboBox44, wert)
            Case "numlock" : CheckBox38.Checked = j
            Case "disablemouse" : CheckBox91.Checked = j
            Case "keysequence.ctrl+alt+up" : CheckBox51.Checked = j
            Case "keysequence.ctrl+alt+down" : CheckBox52.Checked = j
            Case "keysequence.ctrl+alt+left" : CheckBox53.Checked = j
            Case "keysequence.ctrl+alt+right" : CheckBox54.Checked = j
            Case "keysequence.ctrl+alt+end" : CheckBox55.Checked = j
            '****************** Display
            Case "resolution" : ComboBox24.Text = wert
            Case "resolution.refresh" : ComboBox25.Text = wert
            Case "resolution.rotate" : ComboBox90.Text = wert
            Case "resolution.gamma_r" : NumericUpDown8.Value = Val(wert)
            Case "resolution.gamma_g" : NumericUpDown9.Value = Val(wert)
            Case "resolution.gamma_b" : NumericUpDown10.Value = Val(wert)
            Case "screen.resolution" : ComboBox88.Text = wert
            Case "screen.refresh" : ComboBox89.Text = wert
            Case "screen.rotate" : ComboBox91.Text = wert
            Case "screen.gamma_r" : NumericUpDown11.Value = Val(wert)
            Case "screen.gamma_g" : NumericUpDown12.Value = Val(wert)
            Case "screen.gamma_b" : NumericUpDown13.Value = Val(wert)
            Case "dualhead" : CheckBox44.Checked = j
            Case "dualhead.manualoverride" : CheckBox137.Checked = j
            Case "dualhead.mainscreen" : ComboBox50.Text = wert
            Case "dualhead.orientation" : ComboBox51.Text = wert
            Case "dualhead.taskbar" : ComboBox52.Text = wert
            Case "dualhead.align" : ComboBox81.Text = wert
            Case "deskcolor" : TextBox25.Text = wert
            Case "desktop" : TextBox35.Text = wert
            Case "desktop.layout" : ComboBox32.Text = wert
            Case "screensaver"
                For Each eintrag As String In ComboBox26.Items
                    If Val(eintrag) = Val(wert) Then ComboBox26.Text = eintrag
                Next
            Case "screensaver.lockterminal" : waehle(ComboBox45, wert)
            Case "screensaver.type" : waehle(ComboBox27, wert)
            Case "screensaver.image" : TextBox26.Text = wert
            Case "dpms" : CheckBox45.Checked = j
            Case "desktopcolordepth" : ComboBox9.Text = wert
            '****************** Time
            Case "timeserver" : TextBox24.Text = wert
            Case "timeserver.getbiosdt" : CheckBox106.Checked = j
            Case "timeformat" : ComboBox13.Text = wert
            Case "dateformat" : ComboBox15.Text = wert
            Case "timezone" : ComboBox14.Text = wert
            Case "timezone.daylight" : CheckBox22.Checked = j
            Case "timezone.start" : datum(wert, ComboBox17, ComboBox19, ComboBox20)
            Case "timezone.end" : datum(wert, ComboBox18, ComboBox22, ComboBox21)
            Case "timezone.timezonename" : ComboBox16.Text = wert
            Case "timezone.daylightname" : ComboBox46.Text = wert
            '****************** Network
            Case "ethernetspeed" : ComboBox2.Text = wert
            Case "mtu" : TextBox51.Text = wert
            Case "tcptimeout" : TextBox50.Text = wert
            Case "enableipv6" : CheckBox2.Checked = j
            Case "enablenetworkcheck" : CheckBox126.Checked = j
            Case "enablecdp" : CheckBox127.Checked = j
            Case "disablewireless" : CheckBox3.Checked = j
            Case "disableethernet" : CheckBox139.Checked = j
            Case "wirelesspriority" : CheckBox140.Checked = j
            Case "enablevpn" : CheckBox138.Checked = j
            Case "enablevpn.keepalive" : NumericUpDown2.Value = Val(wert)
            Case "terminalname" : TextBox98.Text = wert
            Case "terminalname.reboot" : CheckBox102.Checked = j
            Case "systemname" : TextBox8.Text = wert
            Case "dnsttl" : NumericUpDown5.Value = Val(wert)
            Case "dhcphostname" : CheckBox64.Checked = j
            Case "community" : TextBox6.Text = wert
            Case "dhcpexpire" : ComboBox49.Text = wert
            Case "disablesnmp" : CheckBox95.Checked = j
            Case "serdenserver" : TextBox96.Text = wert
            Case "vdibroker" : TextBox10.Text = wert
            Case "vdibroker.autoconnectlist" : TextBox105.Text = wert
            Case "connectionbroker" : ComboBox59.Text = wert
            Case "virtualcenter" : TextBox59.Text = wert
            Case "autosignoff" : CheckBox89.Checked = j
            Case "signon" : ComboBox47.Text = wert
            Case "signon.disabledomain", "disabledomain" : CheckBox86.Checked = j
            Case "signon.maxconnect" : TextBox5.Text = wert
            Case "signon.connectionmanager" : ComboBox23.Text = wert
            Case "signon.enableok" : CheckBox8.Checked = j
            Case "signon.disableguest" : CheckBox23.Checked = j
            Case "signon.disableedit" : CheckBox24.Checked = j
            Case "signon.lastusername" : CheckBox41.Checked = j
            Case "signon.requiresmartcard" : CheckBox112.Checked = j
            Case "signon.savelastdomainuser" : CheckBox101.Checked = j
            Case "signon.scremovalbehavior" : ComboBox73.Text = wert
            Case "signon.icongroupstyle" : ComboBox87.Text = wert
            Case "signon.defaultini" : TextBox115.Text = wert
            Case "domainlist" : TextBox72.Text = wert
            Case "defaultuser" : TextBox13.Text = wert
            Case "defaultpassword" : TextBox38.Text = wert
            Case "selectserverlist" : ComboBox74.Text = wert
            Case "selectserverlist.list" : TextBox100.Text = wert
            Case "passwordserver" : TextBox9.Text = wert
            Case "passwordserver.protocol" : ComboBox79.Text = wert
            Case "passwordserver.encryption" : ComboBox80.Text = wert
            Case "passwordserver.accountselfservice" : CheckBox141.Checked = j
            Case "select_group" : CheckBox122.Checked = j
            Case "select_group.name" : TextBox117.Text = wert
            Case "select_group.description" : TextBox118.Text = wert
            Case "maxvncd" : CheckBox109.Checked = wert = "1"
            Case "vncpassword" : TextBox11.Text = wert
            Case "vncpassword.encrypt" : CheckBox21.Checked = j
            Case "vncprompt" : ComboBox3.Text = wert
            Case "vncprompt.accept", "vncprompt.reject"
                ComboBox4.Text = Split(schluessel, ".")(1)
                For Each eintrag As String In ComboBox4.Items
                    If eintrag.ToLower = ComboBox4.Text Then ComboBox4.Text = eintrag
                Next
                TextBox12.Text = wert
            Case "vncprompt.viewonly" : CheckBox46.Checked = j
            Case "vncprompt.activenotification" : CheckBox5.Checked = j
            Case "vncd_8bits" : CheckBox143.Checked = j
            Case "vncd_zlib" : CheckBox144.Checked = j
            Case "dhcpoptionsremap" : CheckBox7.Checked = j
            Case "dhcpoptionsremap.fileserver" : TextBox41.Text = wert
            Case "dhcpoptionsremap.rootpath" : TextBox42.Text = wert
            Case "dhcpoptionsremap.ftpusername" : TextBox43.Text = wert
            Case "dhcpoptionsremap.ftppassword" : TextBox44.Text = wert
            Case "dhcpoptionsremap.rapportserver" : TextBox45.Text = wert
            Case "dhcpoptionsremap.rapportport" : TextBox46.Text = wert
            Case "dhcpoptionsremap.pnliteserver" : TextBox47.Text = wert
            Case "dhcpoptionsremap.domainlist" : TextBox48.Text = wert
            Case "dhcpoptionsremap.vdibroker" : TextBox7.Text = wert
            Case "dhcpoptionsremap.rapportsecureport" : TextBox49.Text = wert
            Case "dhcpoptionsremap.disableoption12" : CheckBox50.Checked = j
            Case "dhcpvendorid" : TextBox4.Text = wert
            Case "dhcpvendorid.parsevendorinfo" : CheckBox40.Checked = j
            Case "dhcpuserclassid" : TextBox75.Text = wert
            Case "dhcpuserclassid.parseuserinfo" : CheckBox87.Checked = j
            '****************** Services, troubleshooting
            Case "service.disable"
            Case "service"
                Select Case wert.ToLower
                    Case "snmpd" : CheckBox56.Checked = True
                    Case "thinprint" : CheckBox57.Checked = True
                    Case "vncd" : CheckBox58.Checked = True
                    Case "wdm" : CheckBox59.Checked = True
                    Case "lpd" : CheckBox107.Checked = True
                    Case Else : TextBox61.Text = wert
                End Select
            Case "enabletrouble" : CheckBox10.Checked = j
            Case "savesyslog" : ComboBox77.Text = wert
            Case "tcpdump" : CheckBox116.Checked = j
            Case "enablelog" : CheckBox117.Checked = j
            Case "enablecoredump" : CheckBox118.Checked = j
            Case "enableping" : CheckBox119.Checked = j
            '****************** Printing
            Case "printermap" : TextBox36.Text = wert
            Case "defaultsmbuser" : TextBox169.Text = wert
            Case "defaultsmbpassword" : TextBox168.Text = wert
            Case "defaultsmbdomain" : TextBox167.Text = wert
            Case "printerautoinstall" : CheckBox63.Checked = j
            Case "printer" : ComboBox30.Text = wert
            Case "printer.name" : TextBox32.Text = wert
            Case "printer.printerid" : TextBox31.Text = wert
            Case "printer.class" : TextBox108.Text = wert
            Case "printer.enabled" : CheckBox28.Checked = j
            Case "printer.enablelpd" : CheckBox29.Checked = j
            Case "networkprinter"
                TextBox27.Text = Split(wert & "/", "/")(0)
                TextBox28.Text = Split(wert & "/", "/")(1)
            Case "networkprinter.port" : ComboBox29.Text = wert
            Case "networkprinter.localname" : TextBox56.Text = wert
            Case "networkprinter.printerid" : TextBox29.Text = wert
            Case "networkprinter.class" : TextBox166.Text = wert
            Case "networkprinter.enabled" : CheckBox27.Checked = j
            Case "networkprinter.spoolsize" : NumericUpDown3.Value = Val(wert)
            Case "smbprinter"
                Dim pfad() As String = wert.TrimStart("\"c).Split("\"c)
                TextBox34.Text = pfad(0)
                If pfad.Length > 1 Then TextBox33.Text = pfad(1)
            Case "smbprinter.port" : ComboBox31.Text = wert
            Case "smbprinter.localname" : TextBox57.Text = wert
            Case "smbprinter.printerid" : TextBox30.Text = wert
            Case "smbprinter.class" : TextBox109.Text = wert
            Case "smbprinter.enabled" : CheckBox31.Checked = j
            Case "smbprinter.domain" : TextBox155.Text = wert
            Case "smbprinter.username" : TextBox153.Text = wert
            Case "smbprinter.password" : TextBox154.Text = wert
            Case "smbprinter.username-enc"
                TextBox153.Text = nfusedecode(wert)
                CheckBox17.Checked = True
            Case "smbprinter.password-enc"
                TextBox154.Text = nfusedecode(wert)
                CheckBox93.Checked = True
            Case "defaultprinter" : ComboBox12.Text = wert
            Case "thinprintenable" : CheckBox20.Checked = j
            Case "thinprintenable.port" : TextBox23.Text = wert
            Case "thinprintenable.pksize" : TextBox78.Text = wert
            '****************** Wireless
            Case "device.ssid" : TextBox14.Text = wert
            Case "device.mode" : ComboBox7.Text = wert
            Case "device.channel" : ComboBox5.Text = wert
            Case "device.wepkey" : ComboBox6.Text = wert
            Case "device.key1" : TextBox19.Text = wert
            Case "device.key2" : TextBox18.Text = wert
            Case "device.key3" : TextBox17.Text = wert
            Case "device.key4" : TextBox16.Text = wert
            Case "device.key1enc", "device.key2enc", "device.key3enc", "device.key4enc"
                Dim boxen() As TextBox = {TextBox19, TextBox18, TextBox17, TextBox16}
                boxen(CInt(schluessel.Substring(10, 1)) - 1).Text = nfusedecode(wert)
                CheckBox120.Checked = True
            Case "device.roamingsensitive" : ComboBox75.Text = wert
            Case "device.scanchannels" : TextBox104.Text = wert
            Case "device.algorithm" : ComboBox78.Text = wert
            Case "ieee8021x" : CheckBox30.Checked = j
            Case "ieee8021x.network" : ComboBox64.Text = wert
            Case "ieee8021x.access" : ComboBox65.Text = wert
            Case "ieee8021x.eap" : ComboBox67.Text = wert
            Case "ieee8021x.peaptype" : ComboBox66.Text = wert
            Case "ieee8021x.peapuser" : TextBox91.Text = wert
            Case "ieee8021x.peappassword" : TextBox92.Text = wert
            Case "ieee8021x.peapdomain" : TextBox93.Text = wert
            Case "ieee8021x.leapuser" : TextBox86.Text = wert
            Case "ieee8021x.leappassword" : TextBox87.Text = wert
            Case "ieee8021x.tlscert" : TextBox88.Text = wert
            Case "ieee8021x.tlspassword" : TextBox89.Text = wert
            Case "ieee8021x.gtcuser" : TextBox90.Text = wert
            Case "ieee8021x.gtcpassword" : TextBox119.Text = wert
            Case "ieee8021x.wpapassphrase" : TextBox94.Text = wert
            Case "ieee8021x.wpa2passphrase" : TextBox95.Text = wert
            Case "ieee8021x.wpaencryption" : ComboBox72.Text = wert
            Case "ieee8021x.validateserver" : CheckBox96.Checked = j
            Case "ieee8021x.fastreconnect" : CheckBox97.Checked = j
            Case "ieee8021x.autoconnect" : CheckBox98.Checked = j
            Case "ieee8021x.singlesignon" : CheckBox99.Checked = j
            '****************** ICA global
            Case "pnliteserver" : TextBox99.Text = wert
            Case "autoconnectlist" : TextBox70.Text = wert
            Case "pntimeout" : TextBox85.Text = wert
            Case "reconnectatlogon" : waehle(ComboBox61, wert)
            Case "reconnectfrombutton" : waehle(ComboBox60, wert)
            Case "icabrowsing" : ComboBox71.Text = wert
            Case "seamless" : CheckBox70.Checked = j
            Case "seamless.hidetaskbar" : waehle(ComboBox62, wert)
            Case "seamless.fullscreenreserved" : CheckBox49.Checked = j
            Case "alternate" : CheckBox1.Checked = j
            Case "progressivedisplay" : CheckBox65.Checked = j
            Case "fontsmoothing" : CheckBox68.Checked = j
            Case "flash" : CheckBox71.Checked = j
            Case "mmr" : CheckBox72.Checked = j
            Case "enablertme" : CheckBox73.Checked = j
            Case "hdxwebcam" : CheckBox74.Checked = j
            Case "zlkeyboard" : CheckBox103.Checked = j
            Case "zlmouse" : CheckBox124.Checked = j
            Case "pnautorefresh" : CheckBox123.Checked = j
            Case "request32biticaicons" : TextBox116.Text = wert
            Case "sessionconfig.ondesktop" : ComboBox84.Text = wert
            Case "sessionconfig.desktopmodescreen" : ComboBox53.Text = wert
            Case "sessionconfig.buffercount" : TextBox71.Text = wert
            Case "sessionconfig.sysmenu" : ComboBox54.Text = wert
            Case "sessionconfig.audioqualitymode" : ComboBox85.Text = wert
            Case "sessionconfig.desktopmodefullscreen" : CheckBox4.Checked = j
            Case "sessionconfig.zerolaunch" : CheckBox111.Checked = j
            Case "sessionconfig.zerodesktop" : CheckBox115.Checked = j
            Case "sessionconfig.diskmapto"
                If wert.ToUpper = "Z" Then CheckBox48.Checked = True Else TextBox58.Text = wert
            '****************** Session defaults (SessionConfig=ALL / RDP)
            Case "sessionconfig.unmapprinters" : CheckBox11.Checked = j
            Case "sessionconfig.unmapserials" : CheckBox25.Checked = j
            Case "sessionconfig.mapdisks" : CheckBox26.Checked = j
            Case "sessionconfig.diskreadonly" : CheckBox61.Checked = j
            Case "sessionconfig.smartcards" : CheckBox39.Checked = j
            Case "sessionconfig.unmapusb" : CheckBox60.Checked = j
            Case "sessionconfig.localcopy" : CheckBox6.Checked = j
            Case "sessionconfig.unmapclipboard" : CheckBox94.Checked = j
            Case "sessionconfig.fontsmoothing" : CheckBox100.Checked = j
            Case "sessionconfig.reducer" : CheckBox104.Checked = j
            Case "sessionconfig.lowband" : CheckBox105.Checked = j
            Case "sessionconfig.cheetah" : CheckBox110.Checked = j
            Case "sessionconfig.sessionreliability" : CheckBox131.Checked = j
            Case "sessionconfig.mapusb" : CheckBox146.Checked = j
            Case "sessionconfig.mousequeuetimer" : NumericUpDown6.Value = Val(wert)
            Case "sessionconfig.disablesound" : ComboBox69.Text = wert
            Case "sessionconfig.vdaportrangestart" : TextBox113.Text = wert
            Case "sessionconfig.vdaportrangeend" : TextBox114.Text = wert
            Case "sessionconfig.defaultcolor"
                Select Case wert
                    Case "2" : ComboBox68.Text = "32-Bit"
                    Case "1" : ComboBox68.Text = "16-Bit"
                    Case "0" : ComboBox68.Text = "256"
                End Select
            Case "sessionconfig.maxbmpcache" : TextBox74.Text = wert
            Case "sessionconfig.enablenla" : CheckBox129.Checked = j
            '****************** TCX, USB
            Case "tcxlicense" : TextBox60.Text = wert
            Case "mmrscale" : ComboBox63.Text = wert
            Case "tcxmmr" : CheckBox66.Checked = j
            Case "tcxaudio" : CheckBox67.Checked = j
            Case "usbredirect.audio" : CheckBox75.Checked = j
            Case "usbredirect.cdc" : CheckBox76.Checked = j
            Case "usbredirect.hid" : CheckBox77.Checked = j
            Case "usbredirect.physical" : CheckBox78.Checked = j
            Case "usbredirect.image" : CheckBox79.Checked = j
            Case "usbredirect.printer" : CheckBox80.Checked = j
            Case "usbredirect.massstorage" : CheckBox81.Checked = j
            Case "usbredirect.hub" : CheckBox82.Checked = j
            Case "usbredirect.cdcdata" : CheckBox83.Checked = j
            Case "usbredirect.smartcard" : CheckBox84.Checked = j
            Case "usbredirect.video" : CheckBox85.Checked = j
            Case "device.type" : ComboBox82.Text = wert
            Case "device.forceredirect", "device.forcelocal", "device.device"
                CheckBox113.Checked = schluessel = "device.forceredirect"
                CheckBox114.Checked = schluessel = "device.forcelocal"
                Dim ids() As String = (wert & ",,,,").Split(","c)
                Dim boxen() As TextBox = {TextBox73, TextBox80, TextBox81, TextBox82, TextBox83}
                For k As Integer = 0 To 4
                    If ids(k).ToLower.StartsWith("0x") Then ids(k) = ids(k).Substring(2)
                    boxen(k).Text = ids(k)
                Next
        End Select
    End Sub

    ''' <summary>Chooses the list entry at the position that the format gives as a number.</summary>
    Private Sub waehle(ByVal box As ComboBox, ByVal wert As String)
        If IsNumeric(wert) AndAlso CInt(wert) >= 0 AndAlso CInt(wert) < box.Items.Count Then box.SelectedIndex = CInt(wert)
    End Sub

    ''' <summary>Month, week and day lists from MMWWDD.</summary>
    Private Sub datum(ByVal wert As String, ByVal mm As ComboBox, ByVal ww As ComboBox, ByVal dd As ComboBox)
        If wert.Length <> 6 Or Not IsNumeric(wert) Then Exit Sub
        waehle(mm, CStr(CInt(wert.Substring(0, 2)) - 1))
        waehle(ww, CStr(CInt(wert.Substring(2, 2)) - 1))
        waehle(dd, CStr(CInt(wert.Substring(4, 2)) - 1))
    End Sub

    ''' <summary>
    ''' A Connect=ICA or Connect=RDP block becomes a session: its keys fill the session's members
    ''' of the same name (a few keys are named otherwise in the format), "yes" a Boolean member;
    ''' ...-Enc keys keep the encoded value and mark it as encoded. The session joins its array
    ''' and its list with the next number, as the session dialogs add it.
    ''' </summary>
    Private Sub sitzung(ByVal liste As List(Of String()))
        Dim ica As Boolean = liste(0)(1).ToUpper = "ICA"
        Dim eintrag As Object
        If ica Then
            eintrag = New GlobalVar.ica
        ElseIf liste(0)(1).ToUpper = "RDP" Then
            eintrag = New GlobalVar.rdp
        Else
            Exit Sub
        End If
        For k As Integer = 1 To liste.Count - 1
            Dim name As String = liste(k)(0)
            Dim wert As String = liste(k)(1)
            Select Case name
                Case "browserip" : name = "browser"
                Case "autoconnect" : If ica Then name = "autoconnectwtos"
                Case "lowband" : name = "bandwidth"
                Case "mousequeuetimer" : name = "mouseqtimer"
                Case "unmapprinters" : name = "unmapprinter"
                Case "unmapserials" : name = "unmapserial"
                Case "smartcards" : name = "smartcard"
                Case "mapusbdevices" : name = "mapusbdev"
                Case "offscreen" : name = "icaoffscreen"
                Case "unmapclipboard" : name = "unmapclip"
                Case "audiorecord" : name = "audiorec"
                Case "username-enc"
                    name = "username"
                    eintrag.encryptuser = True
                Case "password-enc"
                    name = "password"
                    eintrag.encryptpass = True
                Case "experience"
                    eintrag.wallpaper = (Val(wert) And 1) <> 0
                    eintrag.content = (Val(wert) And 2) <> 0
                    eintrag.animation = (Val(wert) And 4) <> 0
                    eintrag.theme = (Val(wert) And 8) <> 0
            End Select
            Dim feld As Reflection.FieldInfo = eintrag.GetType().GetField(name, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
            If feld Is Nothing Then Continue For
            If feld.FieldType Is GetType(Boolean) Then
                feld.SetValue(eintrag, wert.ToLower = "yes")
            Else
                feld.SetValue(eintrag, wert)
            End If
        Next
        Dim liv As ListViewItem
        If ica Then
            GlobalVar.wtos_ica_index += 1
            liv = New ListViewItem(GlobalVar.wtos_ica_index & ".")
            liv.Checked = True
            liv.SubItems.Add(CStr(eintrag.description))
            liv.SubItems.Add(CStr(eintrag.host))
            liv.SubItems.Add(CStr(eintrag.application))
            GlobalVar.globalicaArray.Add(eintrag)
            ListView2.Items.Add(liv)
        Else
            GlobalVar.wtos_rdp_index += 1
            liv = New ListViewItem(GlobalVar.wtos_rdp_index & ".")
            liv.Checked = True
            liv.SubItems.Add(CStr(eintrag.description))
            liv.SubItems.Add(CStr(eintrag.host))
            GlobalVar.globalrdpArray.Add(eintrag)
            ListView1.Items.Add(liv)
        End If
    End Sub
End Class
