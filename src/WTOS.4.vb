' Builds a settings form for a thin-client configuration tool and, in its constructor, adapts the
' form to the current mode and to wizard input. The UI culture is set first, then every control
' the Xenith mode might hide is made visible, so the later mode check alone decides what stays on
' screen. When GlobalVar.xenith_used is set, many controls are hidden, the rest are moved into the
' freed space, and whole tab pages are dropped. When GlobalVar.wizard_active is set, a folder
' prompt comes up; after OK, wizard answers in GlobalVar are copied into controls, form fields and
' the shared ICA and RDP lists, and generate() runs last so it sees all of them.
Imports System.Web
Imports MySql.Data.MySqlClient
Imports System.Threading
Imports System.Security.Cryptography
Imports System.Globalization

Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the file name "wnos.ini" as a form-level field, so it keeps its value for the life of
    ''' the form instance.
    ''' </summary>
    Dim ausgabedatei As String = "wnos.ini"
    ''' <summary>
    ''' Form-level state that starts at 0 or False when the form is created; nothing in this
    ''' constructor changes it.
    ''' </summary>
    Dim device_index As Integer = 0
    Dim errormsg As Boolean = False
    Dim ForceCheck As Boolean = False
    Dim selectgroup As Boolean = False

    ''' <summary>
    ''' Prepares the form before it is shown, in this order: culture, layout, mode-specific hiding,
    ''' then optional wizard import and generation.
    ''' </summary>
    Sub New()
        Me.BringToFront()
        Me.Activate()
        Me.Focus()
        ' This must come before InitializeComponent so that localized designer resources load for
        ' GlobalVar.guilanguage. A culture name that CultureInfo does not recognise makes the
        ' constructor throw here, before any control exists.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(GlobalVar.guilanguage)

        InitializeComponent()
        ' Makes each listed control visible so the form starts from one known state; without this
        ' block, the Xenith branch below would be the only place that sets these flags.
        Label41.Visible = True
        Label176.Visible = True
        Label297.Visible = True
        Label298.Visible = True
        Label299.Visible = True
        Label99.Visible = True
        Label100.Visible = True
        Label304.Visible = True
        Label40.Visible = True
        Label44.Visible = True
        Label193.Visible = True
        Label47.Visible = True
        Label70.Visible = True
        Label93.Visible = True
        Label94.Visible = True
        Label170.Visible = True
        Label211.Visible = True
        Label10.Visible = True
        Label7.Visible = True
        Label8.Visible = True
        Label67.Visible = True
        Label130.Visible = True
        Label65.Visible = True
        Label66.Visible = True
        Label122.Visible = True
        Label303.Visible = True
        Label286.Visible = True
        Label287.Visible = True
        Label162.Visible = True
        Label306.Visible = True
        Label131.Visible = True
        Label102.Visible = True
        Label210.Visible = True
        Label360.Visible = True
        Label361.Visible = True
        Label362.Visible = True
        Label208.Visible = True
        Label207.Visible = True
        Label199.Visible = True
        Label159.Visible = True
        Label203.Visible = True
        Label195.Visible = True
        Label131.Visible = True
        Label204.Visible = True
        Label290.Visible = True
        Label202.Visible = True
        Label201.Visible = True
        Label200.Visible = True
        Label197.Visible = True
        Label196.Visible = True
        Label153.Visible = True
        Label154.Visible = True
        Label155.Visible = True
        Label190.Visible = True
        Label191.Visible = True
        Label227.Visible = True
        Label260.Visible = True
        Label308.Visible = True
        Label302.Visible = True
        Label213.Visible = True
        Label31.Visible = True
        Label291.Visible = True
        Label327.Visible = True
        ' The same reset applies to the check boxes, combo boxes, text boxes, spinners and group
        ' boxes; Button2 is included, and the Xenith branch hides it again.
        CheckBox15.Visible = True
        CheckBox130.Visible = True
        CheckBox35.Visible = True
        CheckBox36.Visible = True
        CheckBox13.Visible = True
        CheckBox62.Visible = True
        CheckBox32.Visible = True
        CheckBox9.Visible = True
        CheckBox64.Visible = True
        CheckBox8.Visible = True
        CheckBox23.Visible = True
        CheckBox15.Visible = True
        CheckBox24.Visible = True
        CheckBox41.Visible = True
        CheckBox112.Visible = True
        CheckBox101.Visible = True
        CheckBox63.Visible = True
        CheckBox65.Visible = True
        CheckBox111.Visible = True
        CheckBox115.Visible = True
        CheckBox4.Visible = True
        CheckBox48.Visible = True
        CheckBox69.Visible = True
        CheckBox70.Visible = True
        CheckBox71.Visible = True
        CheckBox72.Visible = True
        CheckBox73.Visible = True
        CheckBox74.Visible = True
        CheckBox103.Visible = True
        CheckBox1.Visible = True
        CheckBox68.Visible = True
        CheckBox49.Visible = True
        ComboBox70.Visible = True
        ComboBox76.Visible = True
        ComboBox74.Visible = True
        ComboBox47.Visible = True
        ComboBox23.Visible = True
        ComboBox73.Visible = True
        ComboBox32.Visible = True
        ComboBox52.Visible = True
        ComboBox71.Visible = True
        ComboBox62.Visible = True
        ComboBox60.Visible = True
        ComboBox53.Visible = True
        ComboBox54.Visible = True
        ComboBox83.Visible = True
        ComboBox84.Visible = True
        TextBox62.Visible = True
        TextBox102.Visible = True
        TextBox103.Visible = True
        TextBox15.Visible = True
        TextBox22.Visible = True
        TextBox25.Visible = True
        TextBox35.Visible = True
        TextBox8.Visible = True
        TextBox100.Visible = True
        TextBox5.Visible = True
        TextBox104.Visible = True
        TextBox36.Visible = True
        TextBox169.Visible = True
        TextBox168.Visible = True
        TextBox167.Visible = True
        TextBox97.Visible = True
        TextBox58.Visible = True
        TextBox71.Visible = True
        NumericUpDown3.Visible = True
        NumericUpDown5.Visible = True
        GroupBox3.Visible = True
        GroupBox21.Visible = True
        GroupBox19.Visible = True
        GroupBox28.Visible = True
        GroupBox33.Visible = True
        GroupBox16.Visible = True
        GroupBox17.Visible = True
        GroupBox18.Visible = True
        GroupBox29.Visible = True
        GroupBox23.Visible = True
        GroupBox8.Visible = True
        GroupBox11.Visible = True
        GroupBox22.Visible = True
        GroupBox37.Visible = True
        GroupBox35.Visible = True
        GroupBox15.Visible = True
        GroupBox32.Visible = True
        GroupBox40.Visible = True
        Button2.Visible = True
        ' Xenith mode hides a fixed set of controls and drops tab pages. The controls that stay
        ' are moved so the layout closes the gaps. Because this branch runs after the reset above,
        ' its False values win for every control that both lists name.
        If GlobalVar.xenith_used = True Then
            Me.Text = "Wyse Xenith"
            Button2.Visible = False
            CheckBox1.Visible = False
            CheckBox2.Visible = False
            CheckBox8.Visible = False
            CheckBox9.Visible = False
            CheckBox13.Visible = False
            CheckBox15.Visible = False
            CheckBox16.Visible = False
            CheckBox19.Visible = False
            CheckBox23.Visible = False
            CheckBox24.Visible = False
            CheckBox35.Visible = False
            CheckBox36.Visible = False
            CheckBox41.Visible = False
            CheckBox49.Visible = False
            CheckBox62.Visible = False
            CheckBox63.Visible = False
            CheckBox64.Visible = False
            CheckBox65.Visible = False
            CheckBox68.Visible = False
            CheckBox69.Visible = False
            CheckBox70.Visible = False
            CheckBox71.Visible = False
            CheckBox72.Visible = False
            CheckBox73.Visible = False
            CheckBox74.Visible = False
            CheckBox101.Visible = False
            CheckBox103.Visible = False
            CheckBox112.Visible = False
            CheckBox124.Visible = False
            CheckBox126.Visible = False
            CheckBox127.Visible = False
            CheckBox130.Visible = False
            CheckBox137.Visible = False
            CheckBox138.Visible = False
            ' These coordinates place the controls that stay in Xenith mode. Their positions only
            ' fit together with the hide list above, so hiding or keeping a different set of
            ' controls means these points must change too.
            CheckBox3.Location = New Point(215, 25)
            CheckBox86.Location = New Point(208, 20)
            CheckBox102.Location = New Point(186, 52)
            CheckBox123.Location = New Point(218, 176)
            CheckBox139.Location = New Point(215, 53)
            CheckBox140.Location = New Point(215, 82)
            ComboBox2.Visible = False
            ComboBox10.Visible = False
            ComboBox23.Visible = False
            ComboBox32.Visible = False
            ComboBox47.Visible = False
            ComboBox52.Visible = False
            ComboBox55.Visible = False
            ComboBox62.Visible = False
            ComboBox70.Visible = False
            ComboBox71.Visible = False
            ComboBox73.Visible = False
            ComboBox74.Visible = False
            ComboBox76.Visible = False
            ComboBox81.Visible = False
            ComboBox83.Visible = False
            ComboBox87.Visible = False
            ComboBox9.Location = New Point(115, 371)
            ComboBox60.Location = New Point(218, 75)
            ComboBox61.Location = New Point(218, 46)
            ComboBox86.Location = New Point(187, 25)
            GroupBox3.Visible = False
            GroupBox8.Visible = False
            GroupBox11.Visible = False
            GroupBox15.Visible = False
            GroupBox16.Visible = False
            GroupBox17.Visible = False
            GroupBox18.Visible = False
            GroupBox21.Visible = False
            GroupBox22.Visible = False
            GroupBox28.Visible = False
            GroupBox29.Visible = False
            GroupBox32.Visible = False
            GroupBox33.Visible = False
            GroupBox37.Visible = False
            GroupBox4.Location = New Point(456, 12)
            GroupBox5.Location = New Point(15, 135)
            GroupBox6.Location = New Point(15, 17)
            GroupBox31.Location = New Point(23, 24)
            GroupBox34.Location = New Point(6, 170)
            GroupBox36.Location = New Point(406, 9)
            GroupBox41.Location = New Point(410, 149)
            ' Resizes group boxes to fit the reduced content; GroupBox34 is both moved and
            ' resized, so both values must be changed together.
            GroupBox19.Size = New Size(353, 60)
            GroupBox34.Size = New Size(373, 156)
            GroupBox35.Size = New Size(373, 123)
            GroupBox36.Size = New Size(342, 123)
            Label5.Visible = False
            Label7.Visible = False
            Label8.Visible = False
            Label10.Visible = False
            Label12.Visible = False
            Label31.Visible = False
            Label40.Visible = False
            Label41.Visible = False
            Label44.Visible = False
            Label47.Visible = False
            Label48.Visible = False
            Label51.Visible = False
            Label52.Visible = False
            Label65.Visible = False
            Label66.Visible = False
            Label67.Visible = False
            Label70.Visible = False
            Label93.Visible = False
            Label94.Visible = False
            Label99.Visible = False
            Label100.Visible = False
            Label102.Visible = False
            Label103.Visible = False
            Label116.Visible = False
            Label117.Visible = False
            Label122.Visible = False
            Label130.Visible = False
            Label131.Visible = False
            Label132.Visible = False
            Label133.Visible = False
            Label159.Visible = False
            Label162.Visible = False
            Label170.Visible = False
            Label176.Visible = False
            Label193.Visible = False
            Label195.Visible = False
            Label196.Visible = False
            Label197.Visible = False
            Label199.Visible = False
            Label200.Visible = False
            Label201.Visible = False
            Label202.Visible = False
            Label204.Visible = False
            Label207.Visible = False
            Label208.Visible = False
            Label210.Visible = False
            Label211.Visible = False
            Label212.Visible = False
            Label213.Visible = False
            Label280.Visible = False
            Label281.Visible = False
            Label286.Visible = False
            Label287.Visible = False
            Label290.Visible = False
            Label291.Visible = False
            Label297.Visible = False
            Label298.Visible = False
            Label299.Visible = False
            Label303.Visible = False
            Label304.Visible = False
            Label327.Visible = False
            Label342.Visible = False
            Label344.Visible = False
            Label348.Visible = False
            Label349.Visible = False
            Label350.Visible = False
            Label351.Visible = False
            Label360.Visible = False
            Label361.Visible = False
            Label362.Visible = False
            Label367.Visible = False
            Label15.Location = New Point(17, 23)
            Label33.Location = New Point(6, 374)
            Label188.Location = New Point(25, 110)
            Label203.Location = New Point(25, 78)
            Label205.Location = New Point(25, 46)
            Label206.Location = New Point(25, 14)
            Label216.Location = New Point(6, 58)
            Label217.Location = New Point(6, 25)
            Label244.Location = New Point(25, 142)
            Label340.Location = New Point(25, 174)
            Label354.Location = New Point(17, 51)
            Label355.Location = New Point(17, 79)
            Label356.Location = New Point(25, 206)
            Label288.Location = New Point(26, 19)
            Label289.Location = New Point(26, 55)
            Label352.Location = New Point(6, 25)
            NumericUpDown2.Visible = False
            NumericUpDown3.Visible = False
            NumericUpDown5.Visible = False
            ' TabPages.Remove only takes a page out of the tab strip. The page object and its
            ' child controls remain fields of the form, so code can still read and set their
            ' values even though the user cannot see them.
            TabControl1.TabPages.Remove(DDClite)
            TabControl1.TabPages.Remove(GeneralSession)
            TabControl1.TabPages.Remove(TCX)
            TabControl1.TabPages.Remove(RDP)
            TabControl1.TabPages.Remove(Services)
            TabControl1.TabPages.Remove(Troubleshooting)
            ' TabControl2 is moved up, and its Options page removed, to fill space left by the
            ' hidden controls.
            TabControl2.Location = New Point(13, 30)
            TabControl2.TabPages.Remove(Options)
            TabControl3.TabPages.Remove(TabPage2)
            TabControl5.TabPages.Remove(TabPage6)
            TextBox8.Visible = False
            TextBox5.Visible = False
            TextBox15.Visible = False
            TextBox22.Visible = False
            TextBox25.Visible = False
            TextBox35.Visible = False
            TextBox36.Visible = False
            TextBox37.Visible = False
            TextBox39.Visible = False
            TextBox40.Visible = False
            TextBox50.Visible = False
            TextBox51.Visible = False
            TextBox62.Visible = False
            TextBox97.Visible = False
            TextBox100.Visible = False
            TextBox102.Visible = False
            TextBox103.Visible = False
            TextBox115.Visible = False
            TextBox167.Visible = False
            TextBox168.Visible = False
            TextBox169.Visible = False
            TextBox70.Location = New Point(218, 110)
            TextBox72.Location = New Point(208, 55)
            TextBox85.Location = New Point(218, 145)
            TextBox98.Location = New Point(186, 16)
            TextBox99.Location = New Point(218, 11)
            TextBox116.Location = New Point(218, 205)


        End If
        ' The wizard import only runs when a wizard has filled GlobalVar beforehand. If the folder
        ' dialog is cancelled, none of the values below are applied and generate() is not called.
        If GlobalVar.wizard_active = True Then
            ' ShowDialog is modal and runs inside the constructor, so the folder is chosen before
            ' the form itself appears. The chosen path is stored in filepath for later use.
            If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                filepath = FolderBrowserDialog1.SelectedPath
                ' Each wizard value is written twice, to a control and to a matching form field
                ' such as autoload, privilege, Language, resolution, timeserver or TimeZone. This
                ' keeps what the form shows in step with the field values that generate() runs on.
                ComboBox1.Text = "2 - Only Upgrade"
                autoload = "2 - Only Upgrade"
                ComboBox33.Text = GlobalVar.wizard_privilege
                privilege = GlobalVar.wizard_privilege
                ' For the privilege values "Low" or "None", TextBox54 and TextBox55 are both set
                ' to "ConfGen"; for any other value they keep their designer text.
                If GlobalVar.wizard_privilege = "Low" Or GlobalVar.wizard_privilege = "None" Then
                    TextBox54.Text = "ConfGen"
                    TextBox55.Text = "ConfGen"
                End If
                ComboBox28.Text = GlobalVar.wizard_keyboard
                Language = GlobalVar.wizard_keyboard
                ComboBox24.Text = GlobalVar.wizard_resolution
                resolution = GlobalVar.wizard_resolution
                TextBox24.Text = GlobalVar.wizard_timeserver
                timeserver = GlobalVar.wizard_timeserver
                ComboBox14.Text = GlobalVar.wizard_timezone 'Zeitzone
                TimeZone = GlobalVar.wizard_timezone
                ' Only the 24-hour case is applied; when wizard_timemode is False, ComboBox13
                ' keeps whatever text it already had.
                If GlobalVar.wizard_timemode = True Then 'Timemode = 24 hour
                    ComboBox13.Text = "24-hour format"
                End If
                ' There are two XenApp cases. With a published application, a new ICA entry goes
                ' into the shared list; without one, the server address and domain go into
                ' TextBox99 and TextBox72.
                If GlobalVar.wizard_XA_select = True Then
                    If GlobalVar.wizard_XA_seamless = True Then
                        CheckBox70.Checked = True
                    End If
                    If GlobalVar.wizard_XA_PubApp_select = True Then
                        ' The index is raised before the row is built, so the row label is the new
                        ' count. For example, if wtos_ica_index was 0, the first entry is labelled
                        ' "1." and the index becomes 1.
                        GlobalVar.wtos_ica_index = GlobalVar.wtos_ica_index + 1
                        GlobalVar.i = New GlobalVar.ica
                        GlobalVar.i.application = GlobalVar.wizard_XA_PubApp
                        GlobalVar.i.description = GlobalVar.wizard_XA_PubApp
                        ' The browser field takes the wizard's XenApp address, while the
                        ' application name doubles as the description.
                        GlobalVar.i.browser = GlobalVar.wizard_XA_IP
                        GlobalVar.i.icon = "default"
                        ' fullscreen is set only for non-seamless sessions; otherwise it stays as
                        ' the new ica instance has it, which matches the seamless check box set
                        ' just above.
                        If GlobalVar.wizard_XA_seamless = False Then
                            GlobalVar.i.fullscreen = True
                        End If
                        GlobalVar.i.domain = GlobalVar.wizard_XA_domain
                        GlobalVar.i.localcopy = False
                        Dim liv As Windows.Forms.ListViewItem
                        liv = New Windows.Forms.ListViewItem(GlobalVar.wtos_ica_index & ".")
                        liv.Checked = True
                        ' Sub-items follow the ListView2 column order: number, description, host,
                        ' application; this block never assigns host, so that column shows
                        ' whatever the new ica starts with.
                        liv.SubItems.Add(GlobalVar.i.description)
                        liv.SubItems.Add(GlobalVar.i.host)
                        liv.SubItems.Add(GlobalVar.i.application)
                        ' The array entry and the list row are appended in the same step, so their
                        ' order stays aligned; code that maps a ListView2 row to globalicaArray by
                        ' position relies on this.
                        GlobalVar.item1 = liv
                        GlobalVar.globalicaArray.Add(GlobalVar.i)
                        ListView2.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                    Else
                        TextBox99.Text = GlobalVar.wizard_XA_IP
                        TextBox72.Text = GlobalVar.wizard_XA_domain
                    End If
                End If
                ' The XenDesktop, View and CB blocks each overwrite text boxes that earlier blocks
                ' may have set. The last selected block wins. For example, with XenApp (no
                ' published app) and XenDesktop both selected, TextBox99 ends up with
                ' wizard_XD_IP. TextBox72 is written by all four blocks.
                If GlobalVar.wizard_XD_select = True Then
                    TextBox99.Text = GlobalVar.wizard_XD_IP
                    TextBox72.Text = GlobalVar.wizard_XD_Domain
                End If
                If GlobalVar.wizard_RDS_select = True Then
                    ' As with the ICA entry, the RDP index is raised first, so a starting value of
                    ' 0 gives the row label "1.".
                    GlobalVar.wtos_rdp_index = GlobalVar.wtos_rdp_index + 1
                    GlobalVar.r = New GlobalVar.rdp
                    GlobalVar.r.host = GlobalVar.wizard_RDS_IP
                    ' An empty description becomes "RDP Session". The default is written back into
                    ' GlobalVar.wizard_RDS_Description, so later reads of that global see it as
                    ' well.
                    If GlobalVar.wizard_RDS_Description = "" Then
                        GlobalVar.wizard_RDS_Description = "RDP Session"
                    End If
                    GlobalVar.r.description = GlobalVar.wizard_RDS_Description
                    GlobalVar.r.username = GlobalVar.wizard_RDS_User
                    ' Username, password and domain are copied as the wizard holds them, with no
                    ' checks; empty values pass through unchanged.
                    GlobalVar.r.password = GlobalVar.wizard_RDS_Password
                    GlobalVar.r.domain = GlobalVar.wizard_RDS_domain
                    GlobalVar.r.localcopy = False
                    Dim liv As ListViewItem
                    ' RDP rows have three columns, number, description and host, with no
                    ' application column as ICA rows have.
                    liv = New ListViewItem(GlobalVar.wtos_rdp_index & ".")
                    liv.Checked = True
                    liv.SubItems.Add(GlobalVar.r.description)
                    liv.SubItems.Add(GlobalVar.r.host)
                    GlobalVar.item1 = liv
                    ' globalrdpArray and ListView1 are appended together, so a row's position
                    ' matches its array position.
                    GlobalVar.globalrdpArray.Add(GlobalVar.r)
                    ListView1.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                End If
                If GlobalVar.wizard_View_select = True Then
                    TextBox10.Text = GlobalVar.wizard_View_IP
                    ' ComboBox59 is switched to "VDM" only when an address was given; with an
                    ' empty address, TextBox10 is cleared but ComboBox59 keeps its previous text.
                    If GlobalVar.wizard_View_IP <> "" Then
                        ComboBox59.Text = "VDM"
                    End If

                    TextBox72.Text = GlobalVar.wizard_View_domain
                End If
                ' If View and CB are both selected, this block runs second, so its address
                ' replaces the View address in TextBox10. When its address is not empty, "Default"
                ' also replaces "VDM" in ComboBox59.
                If GlobalVar.wizard_CB_select = True Then
                    TextBox10.Text = GlobalVar.wizard_CB_IP
                    If GlobalVar.wizard_CB_IP <> "" Then
                        ComboBox59.Text = "Default"
                    End If

                    TextBox72.Text = GlobalVar.wizard_CB_domain
                End If
                ' Runs after every wizard value has been applied, so generation uses the imported
                ' settings and the new ICA and RDP entries rather than designer defaults.
                generate()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Closes the form. The method has no Handles clause, so a click reaches it only through a
    ''' handler attached at run time.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
