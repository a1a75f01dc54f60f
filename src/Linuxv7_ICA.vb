''' <summary>
''' Implements a dialog that edits one ICA connection entry, sharing its state with the rest of the
''' program only through GlobalVar. When GlobalVar.linux_ica_edit is set, loading fills every
''' control from the entry at GlobalVar.linux_ica_idx; otherwise the controls keep their designer
''' defaults. The OK button copies every control into a new GlobalVar.ica, then appends it or
''' overwrites the edited slot, and leaves a matching ListViewItem in GlobalVar.item1 for the
''' caller. The Load, OK and Cancel handlers together keep GlobalVar.linux_ica_index net unchanged
''' after an edit and one higher after a saved add. The host and application boxes exclude each
''' other, and the hotkey combo boxes raise a shared flag when changed.
''' </summary>
Public Class Linuxv7_ICA

    ''' <summary>
    ''' Re-entrancy guard for the host/application handlers: it is True only between the prompt
    ''' closing and the caller resetting it, so clearing one box does not make the other box's
    ''' handler prompt again.
    ''' </summary>
    Private ica_app_host As Boolean

    Public Sub New()
        ' The UI culture is set before InitializeComponent so that the controls it creates pick up
        ' localized resources for GlobalVar.guilanguage.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(GlobalVar.guilanguage)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The counter goes up before it is used, so with linux_ica_index at 3 a new entry is
        ' labelled "4." and, if unnamed, described as "New4". In edit mode this increment cancels
        ' the decrement made in Linux_ICA_Load.
        GlobalVar.linux_ica_index = GlobalVar.linux_ica_index + 1

        ' A fresh object is built on every save instead of changing the entry read at load time,
        ' and every field below is filled from the current state of the controls.
        GlobalVar.v7ica = New GlobalVar.ica

        GlobalVar.v7ica.browser = icabrowserip.Text
        GlobalVar.v7ica.mfserver = icamfserver.Text
        GlobalVar.v7ica.host = icahost.Text
        GlobalVar.v7ica.application = icaapplication.Text
        GlobalVar.v7ica.description = icadescription.Text
        GlobalVar.v7ica.command = icacommand.Text
        GlobalVar.v7ica.icon = icaicon.Text
        ' Check boxes map to Boolean fields and text or combo boxes to string fields;
        ' Linux_ICA_Load uses the same mapping in reverse, so a field added here must be added
        ' there too.
        GlobalVar.v7ica.autoconnect = icaautoconnect.Checked
        GlobalVar.v7ica.reconnect = icareconnect.Text
        GlobalVar.v7ica.encryption = icaencryption.Text
        GlobalVar.v7ica.colors = icacolors.Text
        GlobalVar.v7ica.fullscreen = icafullscreen.Checked
        GlobalVar.v7ica.reducer = icareducer.Checked
        GlobalVar.v7ica.bandwidth = icabandwidth.Checked
        GlobalVar.v7ica.resolution = icaresolution.Text
        GlobalVar.v7ica.linuxhttpbrowsing = icahttpbrowsing.Text
        GlobalVar.v7ica.username = icausername.Text
        GlobalVar.v7ica.password = icapassword.Text
        GlobalVar.v7ica.domain = icadomain.Text
        GlobalVar.v7ica.directory = icadirectory.Text
        GlobalVar.v7ica.alternate = icaalternate.Checked
        GlobalVar.v7ica.ping = icaping.Checked
        GlobalVar.v7ica.sound = icasound.Checked
        GlobalVar.v7ica.localcopy = icalocalcopy.Checked

        GlobalVar.v7ica.showmenu = icashowstart.Checked
        GlobalVar.v7ica.showdesktop = icashowdesktop.Checked
        GlobalVar.v7ica.startmenutitel = icastartmenutitel.Text


        GlobalVar.v7ica.drive = icadrives.Text
        GlobalVar.v7ica.device = icadevice.Text
        GlobalVar.v7ica.access = icarw.Text
        GlobalVar.v7ica.basedir = icabase.Text
        GlobalVar.v7ica.comport = icacomport.Text
        GlobalVar.v7ica.comdevice = icacomdevice.Text

        ' Each hotkey is a pair: the control with the "a" suffix feeds hotN and the control
        ' without it feeds shifthotN. Load restores the same pairing, so the two lists must stay
        ' in step.
        GlobalVar.v7ica.hot1 = icahot1a.Text
        GlobalVar.v7ica.shifthot1 = icahot1.Text
        GlobalVar.v7ica.hot2 = icahot2a.Text
        GlobalVar.v7ica.shifthot2 = icahot2.Text
        GlobalVar.v7ica.hot3 = icahot3a.Text
        GlobalVar.v7ica.shifthot3 = icahot3.Text
        GlobalVar.v7ica.hot4 = icahot4a.Text
        GlobalVar.v7ica.shifthot4 = icahot4.Text
        GlobalVar.v7ica.hot5 = icahot5a.Text
        GlobalVar.v7ica.shifthot5 = icahot5.Text
        GlobalVar.v7ica.hot6 = icahot6a.Text
        GlobalVar.v7ica.shifthot6 = icahot6.Text
        GlobalVar.v7ica.hot7 = icahot7a.Text
        GlobalVar.v7ica.shifthot7 = icahot7.Text
        GlobalVar.v7ica.hot8 = icahot8a.Text
        GlobalVar.v7ica.shifthot8 = icahot8.Text
        GlobalVar.v7ica.hot9 = icahot9a.Text
        GlobalVar.v7ica.shifthot9 = icahot9.Text
        GlobalVar.v7ica.hot10 = icahot10a.Text
        GlobalVar.v7ica.shifthot10 = icahot10.Text
        GlobalVar.v7ica.hot11 = icahot11a.Text
        GlobalVar.v7ica.shifthot11 = icahot11.Text
        GlobalVar.v7ica.hot12 = icahot12a.Text
        GlobalVar.v7ica.shifthot12 = icahot12.Text
        GlobalVar.v7ica.hot13 = icahot13a.Text
        GlobalVar.v7ica.shifthot13 = icahot13.Text
        GlobalVar.v7ica.hot14 = icahot14a.Text
        GlobalVar.v7ica.shifthot14 = icahot14.Text
        GlobalVar.v7ica.proxyserver = icaproxyserver.Text
        GlobalVar.v7ica.proxytype = icaproxytype.Text
        GlobalVar.v7ica.overscroll = icaoverscroll.Text
        ' In add mode the entry is appended to the end of globalv7icaArray. In edit mode it
        ' replaces the slot it was read from, which keeps its position and number.
        If GlobalVar.linux_ica_edit = False Then
            Dim lvi As New System.Windows.Forms.ListViewItem(GlobalVar.linux_ica_index & ".")
            lvi.Checked = True


            ' The default description applies only to new entries, so an edited entry whose
            ' description was cleared is saved with an empty description.
            If GlobalVar.v7ica.description = "" Then
                GlobalVar.v7ica.description = "New" & GlobalVar.linux_ica_index
            End If
            lvi.SubItems.Add(GlobalVar.v7ica.description)

            lvi.SubItems.Add(GlobalVar.v7ica.host)
            lvi.SubItems.Add(GlobalVar.v7ica.application)

            ' The caller collects the finished row from GlobalVar.item1; its first column holds
            ' the number and the sub-items follow in the order description, host, application.
            GlobalVar.item1 = lvi
            GlobalVar.globalv7icaArray.Add(GlobalVar.v7ica)
        Else
            ' linux_ica_idx is a zero-based array position, so the label adds one: the entry at
            ' index 2 is shown as "3.".
            Dim lvi As New System.Windows.Forms.ListViewItem(GlobalVar.linux_ica_idx + 1 & ".")
            lvi.Checked = True


            lvi.SubItems.Add(GlobalVar.v7ica.description)

            lvi.SubItems.Add(GlobalVar.v7ica.host)
            lvi.SubItems.Add(GlobalVar.v7ica.application)

            GlobalVar.item1 = lvi
            ' Overwriting by index requires linux_ica_idx to still point to a valid element of
            ' globalv7icaArray.
            GlobalVar.globalv7icaArray(GlobalVar.linux_ica_idx) = GlobalVar.v7ica
        End If
        ' Clearing the flag makes the next time the dialog opens default to add mode unless the
        ' caller sets it again.
        GlobalVar.linux_ica_edit = False

        Me.Close()
    End Sub

    ''' <summary>
    ''' In add mode nothing is loaded and the controls keep their designer values.
    ''' </summary>
    Private Sub Linux_ICA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If GlobalVar.linux_ica_edit = True Then
            ' The counter is lowered here so that the increment in Button1_Click restores it: with
            ' linux_ica_index at 5, editing goes 5, then 4 on load, then 5 on OK, or back to 5 on
            ' Cancel.
            GlobalVar.linux_ica_index = GlobalVar.linux_ica_index - 1
            Dim testica As New GlobalVar.ica
            ' Reads the entry being edited; linux_ica_idx must be a valid index into
            ' globalv7icaArray.
            testica = GlobalVar.globalv7icaArray(GlobalVar.linux_ica_idx)
            icabrowserip.Text = testica.browser
            icamfserver.Text = testica.mfserver
            ' The host is filled before the application. Each TextChanged handler prompts when the
            ' other box is non-empty, so a stored entry with both values set raises the
            ' host-or-application prompt during loading, and that process ends with the host box
            ' cleared.
            icahost.Text = testica.host
            icaapplication.Text = testica.application
            icadescription.Text = testica.description
            icacommand.Text = testica.command
            icaicon.Text = testica.icon
            icaautoconnect.Checked = testica.autoconnect
            icareconnect.Text = testica.reconnect
            icaencryption.Text = testica.encryption
            icacolors.Text = testica.colors
            icafullscreen.Checked = testica.fullscreen
            icareducer.Checked = testica.reducer
            icabandwidth.Checked = testica.bandwidth
            icaresolution.Text = testica.resolution
            icahttpbrowsing.Text = testica.linuxhttpbrowsing
            icausername.Text = testica.username
            icapassword.Text = testica.password
            icadomain.Text = testica.domain
            icadirectory.Text = testica.directory
            icaalternate.Checked = testica.alternate
            icaping.Checked = testica.ping
            icasound.Checked = testica.sound
            icalocalcopy.Checked = testica.localcopy

            icashowstart.Checked = testica.showmenu
            icashowdesktop.Checked = testica.showdesktop
            icastartmenutitel.Text = testica.startmenutitel

            icadrives.Text = testica.drive
            icadevice.Text = testica.device
            icarw.Text = testica.access
            icabase.Text = testica.basedir
            icacomport.Text = testica.comport
            icacomdevice.Text = testica.comdevice

            icahot1a.Text = testica.hot1
            icahot1.Text = testica.shifthot1
            icahot2a.Text = testica.hot2
            icahot2.Text = testica.shifthot2
            icahot3a.Text = testica.hot3
            icahot3.Text = testica.shifthot3
            icahot4a.Text = testica.hot4
            icahot4.Text = testica.shifthot4
            icahot5a.Text = testica.hot5
            icahot5.Text = testica.shifthot5
            icahot6a.Text = testica.hot6
            icahot6.Text = testica.shifthot6
            icahot7a.Text = testica.hot7
            icahot7.Text = testica.shifthot7
            icahot8a.Text = testica.hot8
            icahot8.Text = testica.shifthot8
            icahot9a.Text = testica.hot9
            icahot9.Text = testica.shifthot9
            icahot10a.Text = testica.hot10
            icahot10.Text = testica.shifthot10
            icahot11a.Text = testica.hot11
            icahot11.Text = testica.shifthot11
            icahot12a.Text = testica.hot12
            icahot12.Text = testica.shifthot12
            icahot13a.Text = testica.hot13
            icahot13.Text = testica.shifthot13
            icahot14a.Text = testica.hot14
            icahot14.Text = testica.shifthot14
            icaproxyserver.Text = testica.proxyserver
            icaproxytype.Text = testica.proxytype
            icaoverscroll.Text = testica.overscroll

        End If


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Tells the caller that nothing was saved: globalv7icaArray and GlobalVar.item1 are left
        ' as they were.
        GlobalVar.Cancled = True
        ' The counter is raised only in edit mode, undoing the decrease made when the form loaded.
        If GlobalVar.linux_ica_edit = True Then
            GlobalVar.linux_ica_index = GlobalVar.linux_ica_index + 1
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler and the 27 below it are identical. Changing the selection in any of the 28
    ''' hotkey combo boxes sets v7ICASessionHotkeyenable to True.
    ''' </summary>
    Private Sub icahot1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot1.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot1a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot1a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot2.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot2a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot2a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot3.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot3a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot3a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot4.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot4a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot4a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot5.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot5a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot5a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot6.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot6a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot6a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot7.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot7a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot7a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot8.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot8a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot8a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot9.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot9a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot9a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot10.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot10a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot10a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot11.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot11a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot11a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot12.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot12a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot12a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot13.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot13a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot13a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    Private Sub icahot14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot14.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    ''' <summary>
    ''' None of these handlers sets the flag back to False, so once it is raised it stays True for
    ''' the remaining handlers.
    ''' </summary>
    Private Sub icahot14a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahot14a.SelectedIndexChanged
        GlobalVar.v7ICASessionHotkeyenable = True
    End Sub

    ''' <summary>
    ''' Entering a host while an application is filled in asks the user, then empties the
    ''' application box, so at most one of the two remains. Clearing that box raises
    ''' icaapplication_TextChanged, and that handler does nothing because ica_app_host is still True
    ''' at that moment.
    ''' </summary>
    Private Sub icahost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahost.TextChanged
        If icaapplication.Text <> "" And ica_app_host = False Then
            ICA_host_or_app()
            icaapplication.Text = ""
            ' The guard is dropped only after the other box has been cleared, so the next edit by
            ' the user is checked again.
            ica_app_host = False
        End If
    End Sub

    ''' <summary>
    ''' This is the mirror of icahost_TextChanged: entering an application while a host is filled in
    ''' prompts the user and then empties the host box, with the same guard stopping the reverse
    ''' handler from prompting.
    ''' </summary>
    Private Sub icaapplication_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icaapplication.TextChanged
        If icahost.Text <> "" And ica_app_host = False Then
            ICA_host_or_app()
            icahost.Text = ""
            ica_app_host = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the host-or-application dialog modally. Whatever the dialog returns, the caller clears
    ''' the other box afterwards.
    ''' </summary>
    Private Sub ICA_host_or_app()
        Dim testForm As New ICA_host_or_app
        Dim result As DialogResult = testForm.ShowDialog()
        If result = DialogResult.OK Then
        End If
        ' The guard is raised after the dialog closes and before control returns to the caller, so
        ' the caller's clearing of the other box does not trigger a second prompt.
        ica_app_host = True
        ' The form was shown with ShowDialog, which does not dispose it on close, so it is
        ' disposed here.
        testForm.Dispose()
        testForm = Nothing

    End Sub


End Class
