' Event handlers for a settings form that copy each control's current value into a matching
' class-level field as the user edits it, so the configuration is held in those fields. Many
' handlers also raise a group flag (dhcpremap, pndesktopmodeset, localprinter, lpdprinter,
' smbprinter), or switch on a related enable checkbox or default combobox when a dependent value
' is touched. These cascades are skipped while newconfig is True. Some handlers set newconfig
' briefly themselves, so that changing one control from code does not re-trigger its neighbours.
' mapdrive and mapz play the same guard role for the drive-letter pair. Setting a control's Text
' or Checked from code fires that control's own handler, so one user edit can run a chain of
' handlers.
Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each DHCP option box in this run sets dhcpremap on every change and, unless newconfig is
    ''' True, ticks CheckBox7. The text is copied raw, so an emptied box stores "" rather than
    ''' keeping the earlier value.
    ''' </summary>
    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged
        dhcpremap = True
        If CheckBox7.Checked = False And newconfig = False Then
            CheckBox7.Checked = True
        End If
        dhcprapportport = TextBox46.Text
    End Sub
    Private Sub TextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        dhcpremap = True
        If CheckBox7.Checked = False And newconfig = False Then
            CheckBox7.Checked = True
        End If
        dhcppnlite = TextBox47.Text
    End Sub
    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        dhcpremap = True
        If CheckBox7.Checked = False And newconfig = False Then
            CheckBox7.Checked = True
        End If
        dhcpdomain = TextBox48.Text
    End Sub
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        dhcpremap = True
        If CheckBox7.Checked = False And newconfig = False Then
            CheckBox7.Checked = True
        End If
        dhcpvdibroker = TextBox7.Text
    End Sub
    Private Sub TextBox49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged
        dhcpremap = True
        If CheckBox7.Checked = False And newconfig = False Then
            CheckBox7.Checked = True
        End If
        dhcpwdmsecureport = TextBox49.Text
    End Sub
    ''' <summary>
    ''' TextBox4 and TextBox75 raise dhcpremap but, unlike the option boxes above, never tick
    ''' CheckBox7. CheckBox40 and CheckBox87 can write prompt text into these boxes, and that text
    ''' reaches dhcpvendorid and dhcpuserid through these two handlers.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        dhcpremap = True
        dhcpvendorid = TextBox4.Text
    End Sub
    Private Sub TextBox75_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.TextChanged
        dhcpremap = True
        dhcpuserid = TextBox75.Text
    End Sub
    Private Sub ComboBox71_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox71.SelectedIndexChanged
        icabrowsing = ComboBox71.Text
    End Sub
    ''' <summary>
    ''' ComboBox62 and CheckBox49 both tick CheckBox70 outside newconfig mode. CheckBox49 writes
    ''' nothing to a field in this handler; its only effect here is on CheckBox70.
    ''' </summary>
    Private Sub ComboBox62_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox62.SelectedIndexChanged
        If CheckBox70.Checked = False And newconfig = False Then
            CheckBox70.Checked = True
        End If
        hidetaskbar = ComboBox62.Text
    End Sub
    Private Sub CheckBox49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox49.CheckedChanged
        If CheckBox70.Checked = False And newconfig = False Then
            CheckBox70.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Any change to the server box flips ComboBox47 from "No" or blank to "Yes" outside newconfig
    ''' mode. signon is copied only in ComboBox47's SelectedIndexChanged handler, so it follows this
    ''' Text assignment only when the assignment changes the selection. The same ComboBox47 rule
    ''' recurs in CheckBox8, 23, 24, 41 and 112 and in TextBox5.
    ''' </summary>
    Private Sub TextBox99_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox99.TextChanged
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") And newconfig = False Then
            ComboBox47.Text = "Yes"
        End If
        pnliteserver = TextBox99.Text
    End Sub
    ''' <summary>
    ''' TextBox58 and CheckBox48 exclude each other: typing a drive-letter sequence unticks
    ''' CheckBox48, and toggling CheckBox48 clears the text. Each handler's change fires the other's
    ''' event, so mapdrive and mapz stop the two from undoing each other.
    ''' </summary>
    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        If newconfig = False Then
            If CheckBox26.Checked = False And newconfig = False Then
                CheckBox26.Checked = True
            End If
            ' Trace: CheckBox48 is ticked and the user types "H". mapz is False, so mapdrive goes
            ' True and CheckBox48 is unticked. CheckBox48's handler then sees TextBox58 = "H" but
            ' mapdrive True, so it leaves the text alone. mapdrive returns to False and
            ' driveletterseq becomes "H".
            If CheckBox48.Checked = True Then
                If mapz = False Then
                    mapdrive = True
                    CheckBox48.Checked = False
                    mapdrive = False
                End If
            End If
        End If
        ' Stored even in newconfig mode, where the exclusion logic above is skipped entirely, so
        ' values loaded from code can leave both the text and CheckBox48 set.
        driveletterseq = TextBox58.Text
        pndesktopmodeset = True
    End Sub
    ''' <summary>
    ''' Runs on both ticking and unticking, and either way a non-empty TextBox58 is cleared. Trace:
    ''' TextBox58 = "H" and the user ticks CheckBox48. mapz goes True, and clearing the text fires
    ''' TextBox58's handler. That handler finds CheckBox48 ticked, but mapz is True, so it does not
    ''' untick it. driveletterseq is also set to "" directly here.
    ''' </summary>
    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        If newconfig = False Then
            If CheckBox26.Checked = False And newconfig = False Then
                CheckBox26.Checked = True
            End If
            If TextBox58.Text <> "" Then
                If mapdrive = False Then
                    mapz = True
                    TextBox58.Text = ""
                    driveletterseq = ""
                    mapz = False
                End If
            End If
        End If
        ' pndesktopmodeset marks the desktop-mode group as edited. This handler and the desktop
        ' handlers below only ever set it; none of them clears it.
        pndesktopmodeset = True
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        pndesktopmodeset = True
    End Sub
    ''' <summary>
    ''' Despite its name, this handler is wired to TextChanged, so On_Desktop updates on every typed
    ''' character as well as on list selection.
    ''' </summary>
    Private Sub ComboBox84_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox84.TextChanged
        On_Desktop = ComboBox84.Text
        pndesktopmodeset = True
    End Sub
    Private Sub CheckBox111_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox111.CheckedChanged
        pndesktopmodeset = True
    End Sub
    Private Sub CheckBox115_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox115.CheckedChanged
        pndesktopmodeset = True
    End Sub
    Private Sub ComboBox53_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox53.SelectedIndexChanged
        pndesktopscreen = ComboBox53.Text
        pndesktopmodeset = True
    End Sub
    ''' <summary>
    ''' BufferCount receives the raw text on every change; nothing here checks that it is numeric.
    ''' </summary>
    Private Sub TextBox71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.TextChanged
        BufferCount = TextBox71.Text
        pndesktopmodeset = True
    End Sub
    Private Sub ComboBox54_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox54.SelectedIndexChanged
        SysMenu = ComboBox54.Text
        pndesktopmodeset = True
    End Sub
    ''' <summary>
    ''' ComboBox61, ComboBox60, TextBox70, TextBox85 and CheckBox123 all fill an empty TextBox99
    ''' with a default server name outside newconfig mode. That assignment runs TextBox99's handler
    ''' in turn, so pnliteserver takes the default and ComboBox47 may be flipped to "Yes" as well.
    ''' </summary>
    Private Sub ComboBox61_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox61.SelectedIndexChanged
        If TextBox99.Text = "" And newconfig = False Then
            TextBox99.Text = "PNLiteServer"
        End If
        reconlog = ComboBox61.Text
    End Sub
    Private Sub ComboBox60_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox60.SelectedIndexChanged
        If TextBox99.Text = "" And newconfig = False Then
            TextBox99.Text = "PNLiteServer"
        End If
        reconbutton = ComboBox60.Text
    End Sub
    Private Sub TextBox70_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70.TextChanged
        If TextBox99.Text = "" And newconfig = False Then
            TextBox99.Text = "PNLiteServer"
        End If
        PNAutoConnect = TextBox70.Text
    End Sub
    Private Sub TextBox85_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox85.TextChanged
        If TextBox99.Text = "" And newconfig = False Then
            TextBox99.Text = "PNLiteServer"
        End If
        PNTimeout = TextBox85.Text
    End Sub
    Private Sub CheckBox123_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox123.CheckedChanged
        If TextBox99.Text = "" And newconfig = False Then
            TextBox99.Text = "PNLiteServer"
        End If
    End Sub
    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        printermapfile = TextBox36.Text
    End Sub
    ''' <summary>
    ''' Local printer group: any edit sets localprinter. Nothing in these handlers resets it, so the
    ''' flag stays True once a field has been touched, even if that field is later emptied.
    ''' </summary>
    Private Sub ComboBox30_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox30.SelectedIndexChanged
        localprinter = True
        printerport = ComboBox30.Text
    End Sub
    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged
        localprinter = True
        printername = TextBox32.Text
    End Sub
    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        localprinter = True
        printerid = TextBox31.Text
    End Sub
    Private Sub TextBox108_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox108.TextChanged
        localprinter = True
        printerclass = TextBox108.Text
    End Sub
    ''' <summary>
    ''' Same pattern for lpdprinter; TextBox166 feeds tpclass but still counts toward this group's
    ''' flag.
    ''' </summary>
    Private Sub ComboBox29_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox29.SelectedIndexChanged
        lpdprinter = True
        lpdport = ComboBox29.Text
    End Sub
    Private Sub TextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        lpdprinter = True
        lpdlocalname = TextBox56.Text
    End Sub
    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        lpdprinter = True
        lpdhosts = TextBox27.Text
    End Sub
    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        lpdprinter = True
        lpdqueue = TextBox28.Text
    End Sub
    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        lpdprinter = True
        lpdprinterid = TextBox29.Text
    End Sub
    Private Sub TextBox166_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox166.TextChanged
        lpdprinter = True
        tpclass = TextBox166.Text
    End Sub
    ''' <summary>
    ''' Same pattern for smbprinter. TextBox153 and TextBox154 also receive the prompt text written
    ''' by CheckBox17 and CheckBox93.
    ''' </summary>
    Private Sub ComboBox31_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox31.SelectedIndexChanged
        smbprinter = True
        smbport = ComboBox31.Text
    End Sub
    Private Sub TextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        smbprinter = True
        smblocalname = TextBox57.Text
    End Sub
    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged
        smbprinter = True
        smbhost = TextBox34.Text
    End Sub
    Private Sub TextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged
        smbprinter = True
        smbprintername = TextBox33.Text
    End Sub
    Private Sub TextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged
        smbprinter = True
        smbprinterid = TextBox30.Text
    End Sub
    Private Sub TextBox109_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox109.TextChanged
        smbprinter = True
        smbclass = TextBox109.Text
    End Sub
    Private Sub TextBox153_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox153.TextChanged
        smbprinter = True
        smbuser = TextBox153.Text
    End Sub
    Private Sub TextBox154_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox154.TextChanged
        smbprinter = True
        smbpassword = TextBox154.Text
    End Sub
    ''' <summary>
    ''' Whether CheckBox17 is ticked or unticked, an empty user box gets prompt text. That
    ''' assignment fires TextBox153's handler, so smbprinter becomes True and smbuser holds the
    ''' prompt until the user replaces it.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        If TextBox153.Text = "" Then
            TextBox153.Text = "Enter Username"
        End If
    End Sub
    ''' <summary>
    ''' Same for the password box: smbpassword receives the prompt text through TextBox154's
    ''' handler, and smbprinter is set.
    ''' </summary>
    Private Sub CheckBox93_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox93.CheckedChanged
        If TextBox154.Text = "" Then
            TextBox154.Text = "Enter Password"
        End If
    End Sub
    ''' <summary>
    ''' Shows the current contents of TextBox154 in a message box, with guilanguage choosing the
    ''' wording. Any language value other than "en-US" or "de" shows nothing.
    ''' </summary>
    Private Sub Label263_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label263.Click
        Select Case guilanguage
            Case Is = "en-US"
                MessageBox.Show("The password is: " + TextBox154.Text)
            Case Is = "de"
                MessageBox.Show("Das Kennwort lautet: " + TextBox154.Text)
        End Select
    End Sub
    ''' <summary>
    ''' Same for TextBox168, the box that feeds defsmbpassword.
    ''' </summary>
    Private Sub Label264_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label264.Click
        Select Case guilanguage
            Case Is = "en-US"
                MessageBox.Show("The password is: " + TextBox168.Text)
            Case Is = "de"
                MessageBox.Show("Das Kennwort lautet: " + TextBox168.Text)
        End Select
    End Sub
    Private Sub TextBox155_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox155.TextChanged
        smbprinter = True
        smbdomain = TextBox155.Text
    End Sub
    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        defaultprinter = ComboBox12.Text
    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        thinprintport = TextBox23.Text
    End Sub
    Private Sub TextBox78_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox78.TextChanged
        thinprintpksize = TextBox78.Text
    End Sub
    ''' <summary>
    ''' Wireless settings from here on: each control's text is copied unchanged into its field,
    ''' including the key and passphrase boxes. Nothing here checks key length or format.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        mode = ComboBox7.Text
    End Sub
    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        ssid = TextBox14.Text
    End Sub
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        channel = ComboBox5.Text
    End Sub
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        wepkey = ComboBox6.Text
    End Sub
    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        wepkey1 = TextBox19.Text
    End Sub
    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        wepkey2 = TextBox18.Text
    End Sub
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        wepkey3 = TextBox17.Text
    End Sub
    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        wepkey4 = TextBox16.Text
    End Sub
    Private Sub ComboBox75_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox75.SelectedIndexChanged
        roamingsense = ComboBox75.Text
    End Sub
    Private Sub TextBox104_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox104.TextChanged
        scanchannel = TextBox104.Text
    End Sub
    Private Sub ComboBox78_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox78.SelectedIndexChanged
        algorithm = ComboBox78.Text
    End Sub
    ''' <summary>
    ''' The 802.1X method boxes and each method's credential boxes are stored independently.
    ''' Choosing a method in ComboBox67 or ComboBox66 does not clear the fields that belong to other
    ''' methods.
    ''' </summary>
    Private Sub ComboBox64_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox64.SelectedIndexChanged
        ieeenetwork = ComboBox64.Text
    End Sub
    Private Sub ComboBox65_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox65.SelectedIndexChanged
        ieeeaccess = ComboBox65.Text
    End Sub
    Private Sub ComboBox67_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox67.SelectedIndexChanged
        ieeeEap = ComboBox67.Text
    End Sub
    Private Sub ComboBox66_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox66.SelectedIndexChanged
        ieeePeapType = ComboBox66.Text
    End Sub
    Private Sub TextBox91_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox91.TextChanged
        ieeePeapUser = TextBox91.Text
    End Sub
    Private Sub TextBox92_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox92.TextChanged
        ieeePeapPassword = TextBox92.Text
    End Sub
    Private Sub TextBox93_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox93.TextChanged
        ieeePeapDomain = TextBox93.Text
    End Sub
    Private Sub TextBox86_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox86.TextChanged
        ieeeleapusername = TextBox86.Text
    End Sub
    Private Sub TextBox87_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox87.TextChanged
        ieeeleappassword = TextBox87.Text
    End Sub
    Private Sub TextBox88_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox88.TextChanged
        ieeeeaptlscert = TextBox88.Text
    End Sub
    Private Sub TextBox89_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox89.TextChanged
        ieeeeaptlspassword = TextBox89.Text
    End Sub
    Private Sub TextBox90_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox90.TextChanged
        ieeeeapgtcusername = TextBox90.Text
    End Sub
    Private Sub TextBox119_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox119.TextChanged
        ieeeeapgtcpassword = TextBox119.Text
    End Sub
    Private Sub TextBox94_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox94.TextChanged
        ieeewpapass = TextBox94.Text
    End Sub
    Private Sub TextBox95_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox95.TextChanged
        ieeewpa2pass = TextBox95.Text
    End Sub
    Private Sub ComboBox72_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox72.SelectedIndexChanged
        ieeewpaencrypt = ComboBox72.Text
    End Sub
    ''' <summary>
    ''' CStr on the Decimal value formats with the current culture. A whole value such as 50 becomes
    ''' "50"; a fractional value would use the culture's decimal separator.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        volume = CStr(NumericUpDown1.Value)
    End Sub
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        mute = ComboBox8.Text
    End Sub
    Private Sub NumericUpDown14_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown14.ValueChanged
        micvol = CStr(NumericUpDown14.Value)
    End Sub
    ''' <summary>
    ''' The default SMB credentials are stored without touching smbprinter, unlike the per-printer
    ''' SMB boxes above.
    ''' </summary>
    Private Sub TextBox169_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox169.TextChanged
        defsmbuser = TextBox169.Text
    End Sub
    Private Sub TextBox168_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox168.TextChanged
        defsmbpassword = TextBox168.Text
    End Sub
    Private Sub TextBox167_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox167.TextChanged
        defsmbdomain = TextBox167.Text
    End Sub
    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        deskColorDepth = ComboBox9.Text
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler. It resets the lockdown
    ''' controls: ComboBox33 goes to the highest privilege text, ComboBox58 and showdisplaysetting
    ''' become empty, and CheckBox32 to CheckBox37 are unticked.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' ComboBox33 must be set first, because each untick below fires that box's handler, which
        ' would otherwise fill an empty ComboBox33 with "None" or "Keine". Trace: CheckBox32 is
        ' unticked, and its handler finds ComboBox33 = "High" and Checked False, so no warning
        ' appears.
        Select Case guilanguage
            Case Is = "en-US"
                ComboBox33.Text = "High"
            Case Is = "de"
                ComboBox33.Text = "Alle"
        End Select
        ' If clearing ComboBox58 raises its handler, that handler's non-empty test keeps
        ' ComboBox33 unchanged and it stores "" in showdisplaysetting.
        ComboBox58.Text = ""
        showdisplaysetting = ""
        CheckBox32.Checked = False
        CheckBox33.Checked = False
        CheckBox34.Checked = False
        CheckBox35.Checked = False
        CheckBox36.Checked = False
        CheckBox37.Checked = False
    End Sub
    ''' <summary>
    ''' An empty ComboBox33 is first filled with the language's "None" text. The other lockdown
    ''' handlers below repeat this same default rule.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        Dim lockdownissue As DialogResult
        If ComboBox33.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    ComboBox33.Text = "None"
                Case Is = "de"
                    ComboBox33.Text = "Keine"
            End Select
        End If
        ' Both language spellings of the top level are accepted, so the warning behaves the same
        ' whichever GUI language filled ComboBox33. Trace (en-US): ComboBox33 is blank and the
        ' user ticks CheckBox32. ComboBox33 becomes "None", the condition holds, and a Yes/No
        ' prompt appears; Yes ticks CheckBox18. Unticking never prompts.
        If (ComboBox33.Text <> "High" And ComboBox33.Text <> "Alle") And CheckBox32.Checked = True Then
            Select Case guilanguage
                Case Is = "en-US"
                    lockdownissue = MessageBox.Show("Using Lockdown along with Privilege=low or =none prevents from beeing able to reset a unit by pressing the G-Key. We strongly recommend to enable G-Key reset! Should G-Key be enabled now?", "WARNING", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Case Is = "de"
                    lockdownissue = MessageBox.Show("Die Nutzung von Lockdown in Zusammenhang mit Privilege=None oder = Low, verhindert, dass das System per G-Key Reset zurückgesetzt werden kann. Wir empfehlen dringend, die G-Key Reset Funktion zu aktivieren. Soll G-Key jetzt aktiviert werden?", "WARNUNG", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End Select

            ' lockdownissue starts as DialogResult.None. So with a guilanguage other than the two
            ' cases, no box is shown and CheckBox18 is left alone; answering No also leaves it
            ' alone.
            If lockdownissue = DialogResult.Yes Then
                CheckBox18.Checked = True
            End If
        End If
    End Sub
    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        If ComboBox33.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    ComboBox33.Text = "None"
                Case Is = "de"
                    ComboBox33.Text = "Keine"
            End Select
        End If
    End Sub
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If ComboBox33.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    ComboBox33.Text = "None"
                Case Is = "de"
                    ComboBox33.Text = "Keine"
            End Select
        End If
    End Sub
    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        If ComboBox33.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    ComboBox33.Text = "None"
                Case Is = "de"
                    ComboBox33.Text = "Keine"
            End Select
        End If
    End Sub
    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If ComboBox33.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    ComboBox33.Text = "None"
                Case Is = "de"
                    ComboBox33.Text = "Keine"
            End Select
        End If
    End Sub
    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        If ComboBox33.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    ComboBox33.Text = "None"
                Case Is = "de"
                    ComboBox33.Text = "Keine"
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Unlike the checkbox handlers, this one fills the default privilege only when a non-empty
    ''' value is chosen, so clearing ComboBox58 sets no privilege level.
    ''' </summary>
    Private Sub ComboBox58_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox58.SelectedIndexChanged
        If ComboBox33.Text = "" And ComboBox58.Text <> "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    ComboBox33.Text = "None"
                Case Is = "de"
                    ComboBox33.Text = "Keine"
            End Select
        End If
        showdisplaysetting = ComboBox58.Text
    End Sub
    Private Sub CheckBox47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox47.CheckedChanged
        If ComboBox33.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    ComboBox33.Text = "None"
                Case Is = "de"
                    ComboBox33.Text = "Keine"
            End Select
        End If
    End Sub
    Private Sub CheckBox88_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox88.CheckedChanged
        If ComboBox33.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    ComboBox33.Text = "None"
                Case Is = "de"
                    ComboBox33.Text = "Keine"
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Applies the same privilege default, then stores the selection in suppresstask.
    ''' </summary>
    Private Sub ComboBox76_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox76.SelectedIndexChanged
        If ComboBox33.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    ComboBox33.Text = "None"
                Case Is = "de"
                    ComboBox33.Text = "Keine"
            End Select
        End If
        suppresstask = ComboBox76.Text
    End Sub
    ''' <summary>
    ''' Unticking CheckBox12 clears the dependent shutdown options. newconfig is raised while this
    ''' runs so that clearing CheckBox13, CheckBox62 and TextBox15 skips their auto-enable logic.
    ''' Without it, emptying TextBox15 would fire its handler and tick CheckBox12 straight back.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        If newconfig = False Then
            If CheckBox12.Checked = False Then
                newconfig = True
                CheckBox13.Checked = False
                CheckBox62.Checked = False
                ' TextBox15's handler also writes the now-empty text into shutdowncounter, because
                ' that copy sits outside its newconfig test.
                shutdowncounter = ""
                TextBox15.Text = ""
                ' Resetting to False is correct here because this block is entered only when
                ' newconfig was False.
                newconfig = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox13 and CheckBox62 exclude each other, and each one implies CheckBox12. The other box
    ''' is unticked under newconfig so its handler does nothing. This happens whenever the other box
    ''' is ticked, even if this one was just unticked.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If newconfig = False Then
            If CheckBox13.Checked = True Then
                ' Ticking CheckBox12 from here runs its handler, which acts only on unticking, so
                ' nothing is cleared.
                CheckBox12.Checked = True
            End If
            If CheckBox62.Checked = True Then
                newconfig = True
                CheckBox62.Checked = False
                newconfig = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirror of CheckBox13's handler with the two boxes swapped.
    ''' </summary>
    Private Sub CheckBox62_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox62.CheckedChanged
        If newconfig = False Then
            If CheckBox62.Checked = True Then
                CheckBox12.Checked = True
            End If
            If CheckBox13.Checked = True Then
                newconfig = True
                CheckBox13.Checked = False
                newconfig = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Any change to the counter ticks CheckBox12 and, unless CheckBox62 is chosen, CheckBox13.
    ''' Trace: all boxes are unticked and the user types "30". CheckBox12 is ticked (its handler
    ''' ignores ticking), then CheckBox13 is ticked (its handler finds CheckBox62 off), and
    ''' shutdowncounter becomes "30". Deleting the text re-ticks the boxes the same way.
    ''' </summary>
    Private Sub TextBox15_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        If newconfig = False Then
            CheckBox12.Checked = True
            If CheckBox62.Checked = False Then
                CheckBox13.Checked = True
            End If
        End If
        shutdowncounter = TextBox15.Text
    End Sub
    ''' <summary>
    ''' Ticking or unticking CheckBox22 fills an empty time-zone box with a fixed default, outside
    ''' newconfig mode.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        If newconfig = False Then
            If ComboBox14.Text = "" Then
                ComboBox14.Text = "GMT + 01:00"
            End If
        End If
    End Sub
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") And newconfig = False Then
            ComboBox47.Text = "Yes"
        End If
    End Sub
    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") And newconfig = False Then
            ComboBox47.Text = "Yes"
        End If
    End Sub
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") And newconfig = False Then
            ComboBox47.Text = "Yes"
        End If
    End Sub
    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") And newconfig = False Then
            ComboBox47.Text = "Yes"
        End If
    End Sub
    Private Sub CheckBox112_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox112.CheckedChanged
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") And newconfig = False Then
            ComboBox47.Text = "Yes"
        End If
    End Sub
    ''' <summary>
    ''' Supplies defaults for two related controls outside newconfig mode: it ticks CheckBox109 and
    ''' writes "Yes" into an empty ComboBox3.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox109.Checked = False And newconfig = False Then
            CheckBox109.Checked = True
        End If
        If ComboBox3.Text = "" And newconfig = False Then
            ComboBox3.Text = "Yes"
        End If
    End Sub
    ''' <summary>
    ''' ParseVendorInfo is reset and then set from Checked, so it always mirrors CheckBox40. The
    ''' prompt is written on either toggle when TextBox4 is empty; through TextBox4's handler it
    ''' becomes dhcpvendorid and sets dhcpremap.
    ''' </summary>
    Private Sub CheckBox40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox40.CheckedChanged
        ParseVendorInfo = False
        If TextBox4.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    TextBox4.Text = "Enter DHCP Vendor ID"
                Case Is = "de"
                    TextBox4.Text = "DHCP Vendor ID eingeben"
            End Select
        End If
        If CheckBox40.Checked = True Then
            ParseVendorInfo = True
        End If
    End Sub
    ''' <summary>
    ''' Same for the user ID: ParseUserInfo mirrors CheckBox87, and the prompt text ends up in
    ''' dhcpuserid.
    ''' </summary>
    Private Sub CheckBox87_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox87.CheckedChanged
        ParseUserInfo = False
        If TextBox75.Text = "" Then
            Select Case guilanguage
                Case Is = "en-US"
                    TextBox75.Text = "Enter DHCP User ID"
                Case Is = "de"
                    TextBox75.Text = "DHCP User ID eingeben"
            End Select
        End If
        If CheckBox87.Checked = True Then
            ParseUserInfo = True
        End If
    End Sub
    ''' <summary>
    ''' Follows the same DHCP rule as the option boxes at the top, but stores no value of its own.
    ''' </summary>
    Private Sub CheckBox50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox50.CheckedChanged
        dhcpremap = True
        If CheckBox7.Checked = False And newconfig = False Then
            CheckBox7.Checked = True
        End If
    End Sub
    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click
        Feedback.Show()
    End Sub
    Private Sub GeneralTipsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralTipsToolStripMenuItem.Click
        General_Tips.Show()
    End Sub
    ''' <summary>
    ''' Uses the same culture-dependent CStr formatting as the volume value. Unlike the other LPD
    ''' fields, this one does not set lpdprinter.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        lpdspoolsize = CStr(NumericUpDown3.Value)
    End Sub
    Private Sub ComboBox49_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox49.SelectedIndexChanged
        dhcpexpire = ComboBox49.Text
    End Sub
    Private Sub ComboBox47_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox47.SelectedIndexChanged
        signon = ComboBox47.Text
    End Sub
    ''' <summary>
    ''' Follows the ComboBox47 rule described for TextBox99, then copies the raw text into maxcon.
    ''' </summary>
    Private Sub TextBox5_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") And newconfig = False Then
            ComboBox47.Text = "Yes"
        End If
        maxcon = TextBox5.Text
    End Sub
End Class
