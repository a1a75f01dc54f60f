' Linuxv7 is a Windows Forms form whose constructor, when a setup wizard is active and the user
' picks a target folder, copies the wizard's answers from GlobalVar into this form's controls and
' matching fields. For each selected session type (ICA published application, RDP, VDM or Firefox)
' it builds one entry object, appends it to the shared GlobalVar list for that type and adds a
' numbered, checked row to the matching list view. It finishes by calling generate().
' GlobalVar.ctx, r, vd, fo and item1 are shared working slots that each branch overwrites, so only
' the lists keep every entry.
Partial Public Class Linuxv7
    Inherits System.Windows.Forms.Form

    Dim ht As New Hashtable

    Public Sub New()
        ' The UI culture is set before InitializeComponent so that localized resources loaded by
        ' the designer code use GlobalVar.guilanguage; setting it afterwards would leave
        ' already-built controls in the previous language.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(GlobalVar.guilanguage)
        InitializeComponent()
        ' AndAlso short-circuits, so the folder dialog appears only when the wizard is active; if
        ' it is cancelled nothing is prefilled, generate() is not called and the form keeps its
        ' designer defaults.
        If GlobalVar.wizard_active AndAlso FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            filepath = FolderBrowserDialog1.SelectedPath
            ' Each setting is written to both the visible control and its same-named field, so the
            ' two hold the same value from the start.
            ComboBox46.Text = "Both"
            updatemode = "Both"
            ComboBox33.Text = GlobalVar.wizard_privilege
            privilege = GlobalVar.wizard_privilege
            ComboBox28.Text = GlobalVar.wizard_keyboard
            keyboard = GlobalVar.wizard_keyboard
            ComboBox24.Text = GlobalVar.wizard_resolution
            resolution = GlobalVar.wizard_resolution
            TextBox24.Text = GlobalVar.wizard_timeserver
            timeserver = GlobalVar.wizard_timeserver
            ComboBox14.Text = GlobalVar.wizard_timezone
            ' The sixteen region slots are checked in order; each non-empty slot fills its own
            ' combo box, and TimeZoneRegion is overwritten each time, so it ends with the last
            ' non-empty slot. For example, with slots 3 and 9 set, ComboBox15 and ComboBox27 both
            ' show values and TimeZoneRegion holds slot 9.
            If GlobalVar.wizard_suse_timezoneregion1 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion1
                ComboBox10.Text = GlobalVar.wizard_suse_timezoneregion1
            End If
            If GlobalVar.wizard_suse_timezoneregion2 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion2
                ComboBox12.Text = GlobalVar.wizard_suse_timezoneregion2
            End If
            If GlobalVar.wizard_suse_timezoneregion3 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion3
                ComboBox15.Text = GlobalVar.wizard_suse_timezoneregion3
            End If
            If GlobalVar.wizard_suse_timezoneregion4 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion4
                ComboBox16.Text = GlobalVar.wizard_suse_timezoneregion4
            End If
            If GlobalVar.wizard_suse_timezoneregion5 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion5
                ComboBox17.Text = GlobalVar.wizard_suse_timezoneregion5
            End If
            If GlobalVar.wizard_suse_timezoneregion6 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion6
                ComboBox18.Text = GlobalVar.wizard_suse_timezoneregion6
            End If
            If GlobalVar.wizard_suse_timezoneregion7 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion7
                ComboBox25.Text = GlobalVar.wizard_suse_timezoneregion7
            End If
            If GlobalVar.wizard_suse_timezoneregion8 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion8
                ComboBox26.Text = GlobalVar.wizard_suse_timezoneregion8
            End If
            If GlobalVar.wizard_suse_timezoneregion9 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion9
                ComboBox27.Text = GlobalVar.wizard_suse_timezoneregion9
            End If
            If GlobalVar.wizard_suse_timezoneregion10 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion10
                ComboBox31.Text = GlobalVar.wizard_suse_timezoneregion10
            End If
            If GlobalVar.wizard_suse_timezoneregion11 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion11
                ComboBox40.Text = GlobalVar.wizard_suse_timezoneregion11
            End If
            If GlobalVar.wizard_suse_timezoneregion12 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion12
                ComboBox45.Text = GlobalVar.wizard_suse_timezoneregion12
            End If
            If GlobalVar.wizard_suse_timezoneregion13 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion13
                ComboBox52.Text = GlobalVar.wizard_suse_timezoneregion13
            End If
            If GlobalVar.wizard_suse_timezoneregion14 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion14
                ComboBox53.Text = GlobalVar.wizard_suse_timezoneregion14
            End If
            If GlobalVar.wizard_suse_timezoneregion15 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion15
                ComboBox54.Text = GlobalVar.wizard_suse_timezoneregion15
            End If
            If GlobalVar.wizard_suse_timezoneregion16 <> "" Then
                TimeZoneRegion = GlobalVar.wizard_suse_timezoneregion16
                ComboBox55.Text = GlobalVar.wizard_suse_timezoneregion16
            End If
            ' The four city slots follow the same rule: every non-empty slot fills its combo box
            ' and TimeZoneCity keeps the highest-numbered non-empty one.
            If GlobalVar.wizard_suse_timezonecity1 <> "" Then
                TimeZoneCity = GlobalVar.wizard_suse_timezonecity1
                ComboBox48.Text = GlobalVar.wizard_suse_timezonecity1
            End If
            If GlobalVar.wizard_suse_timezonecity2 <> "" Then
                TimeZoneCity = GlobalVar.wizard_suse_timezonecity2
                ComboBox49.Text = GlobalVar.wizard_suse_timezonecity2
            End If
            If GlobalVar.wizard_suse_timezonecity3 <> "" Then
                TimeZoneCity = GlobalVar.wizard_suse_timezonecity3
                ComboBox50.Text = GlobalVar.wizard_suse_timezonecity3
            End If
            If GlobalVar.wizard_suse_timezonecity4 <> "" Then
                TimeZoneCity = GlobalVar.wizard_suse_timezonecity4
                ComboBox51.Text = GlobalVar.wizard_suse_timezonecity4
            End If
            ' TimeZone takes the wizard value directly, regardless of which region or city slots
            ' were filled above.
            TimeZone = GlobalVar.wizard_timezone
            ' Only a true value changes ComboBox13; false leaves whatever format the designer set.
            If GlobalVar.wizard_timemode Then
                ComboBox13.Text = "24-hour format"
            End If
            ' Every session branch below sets ComboBox47 and signon to "No"; the branches are
            ' independent Ifs, so several can run and later ones just repeat that assignment.
            If GlobalVar.wizard_XA_select Then
                ComboBox47.Text = "No"
                signon = "No"
                If GlobalVar.wizard_XA_seamless Then
                    CheckBox11.Checked = True
                End If
                ' The index is incremented before the row is built, so the row label starts at the
                ' new value: an index of 0 becomes "1.".
                If GlobalVar.wizard_XA_PubApp_select Then
                    GlobalVar.linux_ica_index = GlobalVar.linux_ica_index + 1
                    GlobalVar.ctx = New GlobalVar.ica()
                    GlobalVar.ctx.application = GlobalVar.wizard_XA_PubApp
                    GlobalVar.ctx.description = GlobalVar.wizard_XA_PubApp
                    GlobalVar.ctx.browser = GlobalVar.wizard_XA_IP
                    GlobalVar.ctx.icon = "default"
                    ' Fullscreen is set only for non-seamless sessions; a seamless one keeps the
                    ' default of a new ica object.
                    If Not GlobalVar.wizard_XA_seamless Then
                        GlobalVar.ctx.fullscreen = True
                    End If
                    GlobalVar.ctx.domain = GlobalVar.wizard_XA_domain
                    GlobalVar.ctx.localcopy = True
                    ' Row layout is label, description, host, application; the row is checked so
                    ' the entry starts enabled.
                    Dim icaItem As New ListViewItem(CStr(GlobalVar.linux_ica_index) & ".")
                    icaItem.Checked = True
                    icaItem.SubItems.Add(GlobalVar.ctx.description)
                    icaItem.SubItems.Add(GlobalVar.ctx.host)
                    icaItem.SubItems.Add(GlobalVar.ctx.application)
                    GlobalVar.item1 = icaItem
                    ' The same ica object goes into the global list, while the list view holds the
                    ' separate row built above.
                    GlobalVar.globalv7icaArray.Add(GlobalVar.ctx)
                    ListView1.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                Else
                    ' Without a published application no entry is created; the server address and
                    ' domain go into the text boxes instead.
                    TextBox13.Text = GlobalVar.wizard_XA_IP
                    TextBox10.Text = GlobalVar.wizard_XA_domain
                End If
            End If
            ' This branch only fills the text boxes, and it runs after the XA branch, so when both
            ' are selected the XD address and domain replace the XA ones.
            If GlobalVar.wizard_XD_select Then
                ComboBox47.Text = "No"
                signon = "No"
                TextBox13.Text = GlobalVar.wizard_XD_IP
                TextBox10.Text = GlobalVar.wizard_XD_Domain
            End If
            ' An RDP session also makes "Guest" the default user.
            If GlobalVar.wizard_RDS_select Then
                ComboBox47.Text = "No"
                signon = "No"
                TextBox38.Text = "Guest"
                defaultuser = "Guest"
                GlobalVar.linux_rdp_index = GlobalVar.linux_rdp_index + 1
                GlobalVar.r = New GlobalVar.rdp()
                GlobalVar.r.host = GlobalVar.wizard_RDS_IP
                ' A blank description is replaced with "RDP Session" in GlobalVar itself, so later
                ' readers of wizard_RDS_Description see the substitute too.
                If GlobalVar.wizard_RDS_Description = "" Then
                    GlobalVar.wizard_RDS_Description = "RDP Session"
                End If
                GlobalVar.r.description = GlobalVar.wizard_RDS_Description
                GlobalVar.r.username = GlobalVar.wizard_RDS_User
                GlobalVar.r.password = GlobalVar.wizard_RDS_Password
                GlobalVar.r.domain = GlobalVar.wizard_RDS_domain
                GlobalVar.r.localcopy = True
                ' RDP rows carry only label, description and host.
                Dim rdpItem As New ListViewItem(CStr(GlobalVar.linux_rdp_index) & ".")
                rdpItem.Checked = True
                rdpItem.SubItems.Add(GlobalVar.r.description)
                rdpItem.SubItems.Add(GlobalVar.r.host)
                GlobalVar.item1 = rdpItem
                GlobalVar.globalv7rdpArray.Add(GlobalVar.r)
                ListView2.Items.AddRange(New ListViewItem() {GlobalVar.item1})
            End If
            If GlobalVar.wizard_View_select Then
                ComboBox47.Text = "No"
                signon = "No"
                GlobalVar.linux_vdm_index = GlobalVar.linux_vdm_index + 1
                GlobalVar.vd = New GlobalVar.vdm()
                GlobalVar.vd.host = GlobalVar.wizard_View_IP
                ' Choosing the port option gives port "443" and turns on usessl; otherwise the
                ' port is "80" and usessl keeps the default of a new vdm object.
                If GlobalVar.wizard_view_portselect Then
                    GlobalVar.vd.port = "443"
                    GlobalVar.vd.usessl = True
                Else
                    GlobalVar.vd.port = "80"
                End If
                ' The VDM entry uses a fixed description and connects automatically,
                ' non-interactively, fullscreen across all monitors.
                GlobalVar.vd.description = "View Connection"
                GlobalVar.vd.autoconnect = True
                GlobalVar.vd.interactive = False
                GlobalVar.vd.fullscreen = True
                GlobalVar.vd.desktop = GlobalVar.wizard_view_desktop
                GlobalVar.vd.username = GlobalVar.wizard_view_username
                GlobalVar.vd.password = GlobalVar.wizard_view_password
                GlobalVar.vd.domain = GlobalVar.wizard_View_domain
                GlobalVar.vd.allmonitors = True
                GlobalVar.vd.localcopy = True
                Dim vdmItem As New ListViewItem(CStr(GlobalVar.linux_vdm_index) & ".")
                vdmItem.Checked = True
                vdmItem.SubItems.Add(GlobalVar.vd.description)
                vdmItem.SubItems.Add(GlobalVar.vd.host)
                GlobalVar.item1 = vdmItem
                GlobalVar.globalv7vdmArray.Add(GlobalVar.vd)
                ListView8.Items.AddRange(New ListViewItem() {GlobalVar.item1})
            End If
            ' A Firefox entry, like RDP, switches the default user to "Guest".
            If GlobalVar.wizard_FF_select Then
                ComboBox47.Text = "No"
                signon = "No"
                TextBox38.Text = "Guest"
                defaultuser = "Guest"
                GlobalVar.linux_firefox_index = GlobalVar.linux_firefox_index + 1
                GlobalVar.fo = New GlobalVar.fire()
                GlobalVar.fo.URL = GlobalVar.wizard_FF_url
                GlobalVar.fo.description = GlobalVar.wizard_FF_description
                GlobalVar.fo.autoconnect = True
                ' The browser entry always opens full screen; only its URL, description and mode
                ' come from the wizard.
                GlobalVar.fo.resolution = "FullScreen"
                GlobalVar.fo.mode = GlobalVar.wizard_FF_mode
                GlobalVar.fo.localcopy = True
                ' Firefox rows show the URL in the column where other types show a host.
                Dim fireItem As New ListViewItem(CStr(GlobalVar.linux_firefox_index) & ".")
                fireItem.Checked = True
                fireItem.SubItems.Add(GlobalVar.fo.description)
                fireItem.SubItems.Add(GlobalVar.fo.URL)
                GlobalVar.item1 = fireItem
                GlobalVar.globalv7fireArray.Add(GlobalVar.fo)
                ListView3.Items.AddRange(New ListViewItem() {GlobalVar.item1})
            End If
            ' generate() runs only on the wizard path and only after every control, field and list
            ' above has been filled.
            generate()
        End If
    End Sub
End Class
