Imports System.Windows.Forms

Partial Public Class Linux
    Inherits System.Windows.Forms.Form

    '*******************************Check for updates*********************************************
    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        webupdate()
    End Sub

    ''' <summary>
    ''' Fetches the published version, compares it with this build and shows either an up-to-date
    ''' message or the Update dialog. It runs on the calling thread and blocks the form until the
    ''' request finishes.
    ''' </summary>
    Private Sub webupdate()
        Dim ReadHTML As String
        Dim myPass As String = ""
        Dim webvers As String
        ReadHTML = ReadHTMFile(myPass)

        ' ReadHTMFile does not throw. On failure it returns an error message, and any reply that
        ' does not end in OK goes to the Else branch.
        If ReadHTML.EndsWith("OK") Then
            ' A reply containing any pipe is split on pipes only; dots are used just when no pipe
            ' is present. Either way vals(0) to vals(2) must exist.
            If ReadHTML.Contains("|") Then
                vals = ReadHTML.Split("|".ToCharArray())
            Else
                vals = ReadHTML.Split(".".ToCharArray())
            End If
            webvers = vals(0) & "." & vals(1) & "." & vals(2)
            Dim inibuildnb As System.Version = My.Application.Info.Version
            ' Only the first three parts are compared, part by part, so 1|2|3 gives 1.2.3.
            Dim webbuildnb As New System.Version(CInt(vals(0)), CInt(vals(1)), CInt(vals(2)))

            If inibuildnb >= webbuildnb Then
                MessageBox.Show("You already have the latest version")
            Else
                Dim varupdate As New Update("Please update. Latest version is " & webvers)
                Dim res As DialogResult = varupdate.ShowDialog()
                If (res = DialogResult.OK) Then
                End If
            End If
        Else
            MessageBox.Show("No network connection or website unavailable")
        End If
    End Sub

    ''' <summary>
    ''' Sends a blocking GET for the version page and returns the raw response text. Any exception
    ''' is caught and turned into a message string, so callers inspect the text.
    ''' </summary>
    Function ReadHTMFile(ByVal myPass As String) As String
        Dim myReturn As String = ""
        Try
            Dim objHTTP As New MSXML2.XMLHTTP
            Dim strURL As String
            strURL = "http://www.updates.example/version.html"
            ' The third argument False makes the request synchronous.
            objHTTP.open("GET", strURL, False)
            objHTTP.setRequestHeader("Content-Type", "application/x-www-form-urlencoded; charset=utf-8 ")
            objHTTP.send(myPass)
            myReturn = objHTTP.responseText
            objHTTP = Nothing
        Catch ex As Exception
            myReturn = "Unexpected Condition! Please try again." & vbCrLf & ex.ToString
        End Try
        Return myReturn
    End Function

    '*******************************Send feedback*************************************************
    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click
        Dim f As New Feedback()
        Dim result As DialogResult = f.ShowDialog()
        If (result = DialogResult.OK) Then
        End If
        f = Nothing
    End Sub

    '*******************************Info about****************************************************
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim f As New Über()
        Dim result As DialogResult = f.ShowDialog()
        If (result = DialogResult.OK) Then
        End If
        f = Nothing
    End Sub

    '*******************************Settings******************************************************
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        ' SettingsPath runs first so that the dialog's choice is already in settings_path when the
        ' open-file dialog's start folder is set.
        SettingsPath()
        OpenFileDialog1.InitialDirectory = settings_path
    End Sub

    Private Sub SettingsPath()
        Dim Settingpath = New Settings()
        Dim result As DialogResult = Settingpath.ShowDialog()

        If (result = DialogResult.OK) Then

        End If
        Settingpath = Nothing
    End Sub

    '*******************************General*******************************************************
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' A hidden taskbar still needs a position: ticking fills an empty one with "bottom", as in
        ' the Linuxv7 editor. Setting ComboBox9 raises its handler, which stores desktoptaskbar.
        If newconfig = False Then
            If CheckBox2.Checked = True And ComboBox9.Text = "" Then
                ComboBox9.Text = "bottom"
            End If
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        ' Shutdown is an option of the automatic sign-off (both sit in one group and on one line
        ' of the file), so ticking it ticks CheckBox12 as well while newconfig is False.
        If newconfig = False Then
            If CheckBox13.Checked = True And CheckBox12.Checked = False Then
                CheckBox12.Checked = True
            End If
        End If
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        beepvolume = NumericUpDown1.Value
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        beeppitch = TextBox9.Text
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        beepduration = TextBox20.Text
    End Sub

    '*******************************Display*******************************************************
    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        bootsplashscreen = TextBox22.Text
    End Sub

    Private Sub ComboBox71_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox71.SelectedIndexChanged
        dualmode = ComboBox71.Text
    End Sub

    Private Sub ComboBox72_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox72.SelectedIndexChanged
        dualprimaryscreen = ComboBox72.Text
    End Sub

    Private Sub ComboBox73_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox73.SelectedIndexChanged
        dualprimaryresolution = ComboBox73.Text
    End Sub

    Private Sub ComboBox74_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox74.SelectedIndexChanged
        dualprimaryrefresh = ComboBox74.Text
    End Sub

    Private Sub ComboBox77_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox77.SelectedIndexChanged
        dualsecondaryresolution = ComboBox77.Text
    End Sub

    Private Sub ComboBox78_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox78.SelectedIndexChanged
        dualsecondaryrefresh = ComboBox78.Text
    End Sub

    '*******************************Time**********************************************************
    Private Sub ComboBox85_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox85.SelectedIndexChanged
        TimeZone = ComboBox85.Text
    End Sub

    Private Sub ComboBox86_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox86.SelectedIndexChanged
        DaylightName = ComboBox86.Text
    End Sub

    Private Sub ComboBox87_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox87.SelectedIndexChanged
        TimeZoneName = ComboBox87.Text
    End Sub

    ''' <summary>
    ''' Daylight saving start and end: month, week of the month and day, as Linux.6.vb reads them
    ''' from the start and end keys.
    ''' </summary>
    Private Sub ComboBox93_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox93.SelectedIndexChanged
        Startmm = ComboBox93.Text
    End Sub

    Private Sub ComboBox91_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox91.SelectedIndexChanged
        Startww = ComboBox91.Text
    End Sub

    Private Sub ComboBox90_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox90.SelectedIndexChanged
        Startdd = ComboBox90.Text
    End Sub

    Private Sub ComboBox92_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox92.SelectedIndexChanged
        Endmm = ComboBox92.Text
    End Sub

    Private Sub ComboBox89_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox89.SelectedIndexChanged
        Endww = ComboBox89.Text
    End Sub

    Private Sub ComboBox88_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox88.SelectedIndexChanged
        Enddd = ComboBox88.Text
    End Sub

    '*******************************ICA hotkeys***************************************************
    ''' <summary>
    ''' hotkeyN holds what Linux.6.vb reads from hotkeyNchar, hotkeyNa what it reads from
    ''' hotkeyNshift. Any hotkey choice switches hotkeyenable on, as in the Linuxv7 editor.
    ''' </summary>
    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        hotkeyenable = True
        hotkey1 = ComboBox12.Text
    End Sub
    Private Sub ComboBox51_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox51.SelectedIndexChanged
        hotkeyenable = True
        hotkey1a = ComboBox51.Text
    End Sub
    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        hotkeyenable = True
        hotkey2 = ComboBox15.Text
    End Sub
    Private Sub ComboBox52_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox52.SelectedIndexChanged
        hotkeyenable = True
        hotkey2a = ComboBox52.Text
    End Sub
    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        hotkeyenable = True
        hotkey3 = ComboBox16.Text
    End Sub
    Private Sub ComboBox53_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox53.SelectedIndexChanged
        hotkeyenable = True
        hotkey3a = ComboBox53.Text
    End Sub
    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox17.SelectedIndexChanged
        hotkeyenable = True
        hotkey4 = ComboBox17.Text
    End Sub
    Private Sub ComboBox54_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox54.SelectedIndexChanged
        hotkeyenable = True
        hotkey4a = ComboBox54.Text
    End Sub
    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox18.SelectedIndexChanged
        hotkeyenable = True
        hotkey5 = ComboBox18.Text
    End Sub
    Private Sub ComboBox55_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox55.SelectedIndexChanged
        hotkeyenable = True
        hotkey5a = ComboBox55.Text
    End Sub
    Private Sub ComboBox25_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox25.SelectedIndexChanged
        hotkeyenable = True
        hotkey6 = ComboBox25.Text
    End Sub
    Private Sub ComboBox56_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox56.SelectedIndexChanged
        hotkeyenable = True
        hotkey6a = ComboBox56.Text
    End Sub
    Private Sub ComboBox46_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox46.SelectedIndexChanged
        hotkeyenable = True
        hotkey7 = ComboBox46.Text
    End Sub
    Private Sub ComboBox57_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox57.SelectedIndexChanged
        hotkeyenable = True
        hotkey7a = ComboBox57.Text
    End Sub
    Private Sub ComboBox48_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox48.SelectedIndexChanged
        hotkeyenable = True
        hotkey8 = ComboBox48.Text
    End Sub
    Private Sub ComboBox58_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox58.SelectedIndexChanged
        hotkeyenable = True
        hotkey8a = ComboBox58.Text
    End Sub
    Private Sub ComboBox49_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox49.SelectedIndexChanged
        hotkeyenable = True
        hotkey9 = ComboBox49.Text
    End Sub
    Private Sub ComboBox59_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox59.SelectedIndexChanged
        hotkeyenable = True
        hotkey9a = ComboBox59.Text
    End Sub
    Private Sub ComboBox50_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox50.SelectedIndexChanged
        hotkeyenable = True
        hotkey10 = ComboBox50.Text
    End Sub
    Private Sub ComboBox60_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox60.SelectedIndexChanged
        hotkeyenable = True
        hotkey10a = ComboBox60.Text
    End Sub
    Private Sub ComboBox70_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox70.SelectedIndexChanged
        hotkeyenable = True
        hotkey11 = ComboBox70.Text
    End Sub
    Private Sub ComboBox69_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox69.SelectedIndexChanged
        hotkeyenable = True
        hotkey11a = ComboBox69.Text
    End Sub
    Private Sub ComboBox68_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox68.SelectedIndexChanged
        hotkeyenable = True
        hotkey12 = ComboBox68.Text
    End Sub
    Private Sub ComboBox67_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox67.SelectedIndexChanged
        hotkeyenable = True
        hotkey12a = ComboBox67.Text
    End Sub
    Private Sub ComboBox66_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox66.SelectedIndexChanged
        hotkeyenable = True
        hotkey13 = ComboBox66.Text
    End Sub
    Private Sub ComboBox65_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox65.SelectedIndexChanged
        hotkeyenable = True
        hotkey13a = ComboBox65.Text
    End Sub
    Private Sub ComboBox64_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox64.SelectedIndexChanged
        hotkeyenable = True
        hotkey14 = ComboBox64.Text
    End Sub
    Private Sub ComboBox63_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox63.SelectedIndexChanged
        hotkeyenable = True
        hotkey14a = ComboBox63.Text
    End Sub
    Private Sub ComboBox62_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox62.SelectedIndexChanged
        hotkeyenable = True
        hotkey15 = ComboBox62.Text
    End Sub
    Private Sub ComboBox61_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox61.SelectedIndexChanged
        hotkeyenable = True
        hotkey15a = ComboBox61.Text
    End Sub

    '*******************************Session lists: Edit*******************************************
    ''' <summary>
    ''' Each Edit follows Edit_Linux_ICA_Click_1: nothing happens without a selected row; the
    ''' dialog opens in edit mode on the first selected row, and unless it was cancelled the
    ''' edited row takes the old row's place, so row i and entry i of the array stay the same
    ''' session.
    ''' </summary>
    Private Sub Edit_Linux_RDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_RDP.Click
        If ListView2.SelectedIndices.Count > 0 Then
            linux_rdp_edit = True
            linux_rdp_idx = ListView2.SelectedIndices(0)

            Dim dlg As New Linux_RDP()
            dlg.ShowDialog()

            If Cancled = False Then
                ListView2.Items.RemoveAt(linux_rdp_idx)
                ListView2.Items.Insert(linux_rdp_idx, item1)
            End If

            dlg = Nothing
            Cancled = False
            linux_rdp_edit = False
        End If
    End Sub

    Private Sub Edit_Linux_Firefox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_Firefox.Click
        If ListView3.SelectedIndices.Count > 0 Then
            linux_firefox_edit = True
            linux_firefox_idx = ListView3.SelectedIndices(0)

            Dim dlg As New Linux_Firefox()
            dlg.ShowDialog()

            If Cancled = False Then
                ListView3.Items.RemoveAt(linux_firefox_idx)
                ListView3.Items.Insert(linux_firefox_idx, item1)
            End If

            dlg = Nothing
            Cancled = False
            linux_firefox_edit = False
        End If
    End Sub

    Private Sub Edit_Linux_TEC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_TEC.Click
        If ListView4.SelectedIndices.Count > 0 Then
            linux_tec_edit = True
            linux_tec_idx = ListView4.SelectedIndices(0)

            Dim dlg As New Linux_TEC()
            dlg.ShowDialog()

            If Cancled = False Then
                ListView4.Items.RemoveAt(linux_tec_idx)
                ListView4.Items.Insert(linux_tec_idx, item1)
            End If

            dlg = Nothing
            Cancled = False
            linux_tec_edit = False
        End If
    End Sub

    Private Sub Edit_Linux_SSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_SSH.Click
        If ListView5.SelectedIndices.Count > 0 Then
            linux_ssh_edit = True
            linux_ssh_idx = ListView5.SelectedIndices(0)

            Dim dlg As New Linux_SSH()
            dlg.ShowDialog()

            If Cancled = False Then
                ListView5.Items.RemoveAt(linux_ssh_idx)
                ListView5.Items.Insert(linux_ssh_idx, item1)
            End If

            dlg = Nothing
            Cancled = False
            linux_ssh_edit = False
        End If
    End Sub

    Private Sub Edit_Linux_XDMCP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_XDMCP.Click
        If ListView6.SelectedIndices.Count > 0 Then
            linux_xdmcp_edit = True
            linux_xdmcp_idx = ListView6.SelectedIndices(0)

            Dim dlg As New Linux_XDMCP()
            dlg.ShowDialog()

            If Cancled = False Then
                ListView6.Items.RemoveAt(linux_xdmcp_idx)
                ListView6.Items.Insert(linux_xdmcp_idx, item1)
            End If

            dlg = Nothing
            Cancled = False
            linux_xdmcp_edit = False
        End If
    End Sub

    Private Sub Edit_Linux_VNC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_VNC.Click
        If ListView7.SelectedIndices.Count > 0 Then
            linux_vnc_edit = True
            linux_vnc_idx = ListView7.SelectedIndices(0)

            Dim dlg As New Linux_VNC()
            dlg.ShowDialog()

            If Cancled = False Then
                ListView7.Items.RemoveAt(linux_vnc_idx)
                ListView7.Items.Insert(linux_vnc_idx, item1)
            End If

            dlg = Nothing
            Cancled = False
            linux_vnc_edit = False
        End If
    End Sub

    '*******************************NX sessions (NoMachine tab)***********************************
    ''' <summary>
    ''' Button1 edits, Button3 removes and Button4 adds NX sessions, as the buttons of the other
    ''' session tabs do for theirs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListView8.SelectedIndices.Count > 0 Then
            linux_nx_edit = True
            linux_nx_idx = ListView8.SelectedIndices(0)

            Dim dlg As New Linux_NX()
            dlg.ShowDialog()

            If Cancled = False Then
                ListView8.Items.RemoveAt(linux_nx_idx)
                ListView8.Items.Insert(linux_nx_idx, item1)
            End If

            dlg = Nothing
            Cancled = False
            linux_nx_edit = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ListView8.SelectedIndices.Count > 0 Then
            Dim index As Integer
            index = ListView8.SelectedIndices(0)
            ListView8.Items.RemoveAt(index)
            globallnxArray.RemoveAt(index)
            linux_nx_index -= 1
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim dlg As New Linux_NX()
        dlg.ShowDialog()

        If Cancled = False Then
            ListView8.Items.AddRange(New ListViewItem() {item1})
        End If

        dlg = Nothing
        Cancled = False
    End Sub

End Class
