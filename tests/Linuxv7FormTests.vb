Imports System.Reflection

''' <summary>
''' The Linuxv7 editor as a user meets it: opened from the selection window, its fields, its nine
''' session lists, the time zone boxes and its menus.
''' </summary>
Public Class Linuxv7FormTests

    ''' <summary>Opens the editor as the program does: Linuxv7 chosen in the selection window, OK.</summary>
    Private Shared Function OpenEditor() As Linuxv7
        GlobalVar.showsplash = False
        GlobalVar.guilanguage = "en-US"
        GlobalVar.wizard_active = False
        Dim sel As Auswahl = My.Forms.Auswahl
        sel.Show()
        sel.use_wizard.Checked = False
        sel.RadioButton5.Checked = True
        sel.OK_Button.PerformClick()
        Application.DoEvents()
        Return My.Forms.Linuxv7
    End Function

    Private Shared Function Field(ByVal f As Linuxv7, ByVal name As String) As Object
        Return GetType(Linuxv7).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    Private Shared Sub Choose(ByVal box As ComboBox, ByVal item As String)
        box.SelectedIndex = box.FindStringExact(item)
        Assert.Equal(item, box.Text)
    End Sub

    <Fact>
    Public Sub OpensFromTheSelectionWindowReadableAndWithoutOverlap()
        Dim f As Linuxv7 = OpenEditor()
        Try
            Assert.True(f.Visible)
            Dim faults As New List(Of String)
            Dim hidden As String() = "10 12 15 16 17 18 25 26 27 31 40 45 48 49 50 51 52 53 54 55".Split(" "c).Select(Function(n) "ComboBox" & n).ToArray()
            Dim walk As Action(Of Control) = Nothing
            walk = Sub(p As Control)
                       Dim kids As New List(Of Control)
                       For Each c As Control In p.Controls
                           If c.Name = "" Then Continue For
                           If TypeOf c Is Label OrElse TypeOf c Is ButtonBase OrElse TypeOf c Is TabPage OrElse TypeOf c Is GroupBox Then
                               If c.Text = "" Then faults.Add(c.Name & " has no text")
                           End If
                           If TypeOf c Is ComboBox Then
                               For Each it As Object In CType(c, ComboBox).Items
                                   If it Is Nothing OrElse CStr(it) = "" Then faults.Add(c.Name & " has an empty item")
                               Next
                           End If
                           ' The region and city boxes start hidden and share one place each.
                           If Array.IndexOf(hidden, c.Name) < 0 Then kids.Add(c)
                           If TypeOf c Is ContainerControl OrElse TypeOf c Is TabControl OrElse TypeOf c Is TabPage OrElse TypeOf c Is GroupBox Then walk(c)
                       Next
                       If TypeOf p Is TabControl Then Return
                       For a As Integer = 0 To kids.Count - 1
                           For b As Integer = a + 1 To kids.Count - 1
                               If kids(a).Bounds.IntersectsWith(kids(b).Bounds) Then faults.Add(kids(a).Name & " overlaps " & kids(b).Name)
                           Next
                       Next
                   End Sub
            walk(f)
            Assert.Empty(faults)
            Assert.Equal(192, f.ComboBox28.Items.Count)
            Assert.False(f.ComboBox40.Visible)
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' In each of the nine session tabs two sessions are added, the first edited and the second
    ''' removed: the list and its array must still hold the same sessions in the same order.
    ''' </summary>
    <Fact>
    Public Sub SessionListsAddEditRemoveInStep()
        Dim f As Linuxv7 = OpenEditor()
        Try
            Dim tabs = New Object() {
                New Object() {f.ICA, f.Add, f.Edit_Linux_ICA, f.Remove, f.ListView1, GetType(Linuxv7_ICA), "icadescription", GlobalVar.globalv7icaArray},
                New Object() {f.RDP, f.AddRDP, f.Edit_Linux_RDP, f.RemoveRDP, f.ListView2, GetType(Linuxv7_RDP), "rdpdescription", GlobalVar.globalv7rdpArray},
                New Object() {f.Firefox, f.AddFF, f.Edit_Linux_Firefox, f.RemoveFF, f.ListView3, GetType(Linuxv7_Firefox), "ffdescription", GlobalVar.globalv7fireArray},
                New Object() {f.Terminal_Emulation, f.AddTEC, f.Edit_Linux_TEC, f.RemoveTEC, f.ListView4, GetType(Linuxv7_TEC), "Description", GlobalVar.globalv7tecArray},
                New Object() {f.SSH, f.AddSSH, f.Edit_Linux_SSH, f.RemoveSSH, f.ListView5, GetType(Linuxv7_SSH), "sshdescription", GlobalVar.globalv7sshArray},
                New Object() {f.VDM, f.AddVDM, f.EditVDM, f.RemoveVDM, f.ListView8, GetType(Linuxv7_VDM), "vdmdescription", GlobalVar.globalv7vdmArray},
                New Object() {f.VNC_Client, f.AddVNC, f.Edit_Linux_VNC, f.RemoveVNC, f.ListView7, GetType(Linuxv7_VNC), "vncdescription", GlobalVar.globalv7vncArray},
                New Object() {f.XDMCP, f.AddXDMCP, f.Edit_Linux_XDMCP, f.RemoveXDMCP, f.ListView6, GetType(Linuxv7_XDMCP), "xdmcpdescription", GlobalVar.globalv7xdmcpArray},
                New Object() {f.Custom, f.AddCustom, f.EditCustom, f.RemoveCustom, f.ListView9, GetType(Linuxv7_Custom), "customdescription", GlobalVar.globalv7customArray}}
            For Each t As Object() In tabs
                Dim lv As ListView = CType(t(4), ListView)
                Dim arr As ArrayList = CType(t(7), ArrayList)
                Dim dlg As Type = CType(t(5), Type)
                f.TabControl1.SelectedTab = CType(t(0), TabPage)
                f.TabControl3.SelectedTab = f.ICA_Sessions
                lv.Items.Clear()
                arr.Clear()
                Dim answer = Sub(text As String)
                                 Modal.Expect(Function(d) d.GetType() Is dlg, Sub(d)
                                                                                  d.Controls.Find(CStr(t(6)), True)(0).Text = text
                                                                                  CType(d.Controls.Find("Button1", True)(0), Button).PerformClick()
                                                                              End Sub)
                             End Sub
                answer("first")
                CType(t(1), Button).PerformClick()
                answer("second")
                CType(t(1), Button).PerformClick()
                Assert.True(lv.Items.Count = 2 AndAlso arr.Count = 2, dlg.Name & " added " & lv.Items.Count)
                lv.Items(0).Selected = True
                lv.Items(0).Focused = True
                answer("first edited")
                CType(t(2), Button).PerformClick()
                For r As Integer = 0 To 1
                    Assert.Equal(CStr(arr(r).description), lv.Items(r).SubItems(1).Text)
                Next
                Assert.Equal("first edited", CStr(arr(0).description))
                lv.Items(1).Selected = True
                lv.Items(1).Focused = True
                CType(t(3), Button).PerformClick()

                Assert.Equal(1, lv.Items.Count)
                Assert.Equal(1, arr.Count)
                Assert.Equal("first edited", lv.Items(0).SubItems(1).Text)
                Assert.Equal("first edited", CStr(arr(0).description))
            Next
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>Each value handler stores what the user chose in the field the file is written from.</summary>
    <Fact>
    Public Sub ValueHandlersSetTheirFields()
        Dim f As Linuxv7 = OpenEditor()
        Try
            Dim combos = New Object() {
                New Object() {f.ComboBox28, "German", "keyboard"}, New Object() {f.ComboBox29, "Dutch", "Language"},
                New Object() {f.ComboBox13, "24-hour format", "timeformat"}, New Object() {f.ComboBox33, "Low", "privilege"},
                New Object() {f.ComboBox47, "no", "signon"}, New Object() {f.ComboBox2, "100M-FD", "ethernetspeed"},
                New Object() {f.ComboBox23, "C", "icadrives"}, New Object() {f.ComboBox78, "Alt", "hotkey7"},
                New Object() {f.ComboBox156, "CE Mode", "desktopmode"}, New Object() {f.ComboBox79, "wlan0", "wirelessdevice"}}
            For Each c As Object() In combos
                Choose(CType(c(0), ComboBox), CStr(c(1)))
                Assert.Equal(CStr(c(1)), CStr(Field(f, CStr(c(2)))))
            Next
            Dim boxes = New Object() {
                New Object() {f.TextBox24, "time.example", "timeserver"}, New Object() {f.TextBox22, "splash.png", "bootsplashscreen"},
                New Object() {f.TextBox38, "kiosk", "defaultuser"}, New Object() {f.TextBox19, "k1", "wepkey1"},
                New Object() {f.TextBox204, "printer.example", "jdhost"}, New Object() {f.TextBox3, "mgmt.example", "WDM"}}
            For Each b As Object() In boxes
                CType(b(0), TextBox).Text = CStr(b(1))
                Assert.Equal(CStr(b(1)), CStr(Field(f, CStr(b(2)))))
            Next
            f.NumericUpDown1.Value = 7
            Assert.Equal("7", CStr(Field(f, "beepvolume")))

            ' A drive base directory completes an empty drive mapping, as in the Linux editor.
            GlobalVar.newconfig = False
            f.ComboBox23.Text = ""
            f.ComboBox22.Text = ""
            f.TextBox21.Text = "/media"
            Assert.Equal("B", f.ComboBox23.Text)
            Assert.Equal("disk", f.ComboBox22.Text)
            Assert.Equal("/media", CStr(Field(f, "icabasedir")))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TimeZoneAreaShowsItsRegionBox()
        Dim f As Linuxv7 = OpenEditor()
        Try
            f.TabControl1.SelectedTab = f.Time
            Application.DoEvents()
            Choose(f.ComboBox14, "Europe")
            Assert.True(f.ComboBox40.Visible)
            Assert.False(f.ComboBox15.Visible)
            Choose(f.ComboBox40, "Berlin")
            Assert.Equal("Europe", CStr(Field(f, "TimeZone")))
            Assert.Equal("Berlin", CStr(Field(f, "TimeZoneRegion")))

            Choose(f.ComboBox14, "America")
            Assert.False(f.ComboBox40.Visible)
            Assert.True(f.ComboBox15.Visible)
            Assert.Equal("", CStr(Field(f, "TimeZoneRegion")))
            Choose(f.ComboBox15, "Indiana")
            Assert.True(f.ComboBox49.Visible)
            Choose(f.ComboBox49, "Knox")
            Assert.Equal("Knox", CStr(Field(f, "TimeZoneCity")))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MenusDoWhatTheirNamesSay()
        Dim f As Linuxv7 = OpenEditor()
        Dim shown As New List(Of String)
        Modal.Expect(Of Über)(Sub(d)
                                  shown.Add(d.Text)
                                  d.Close()
                              End Sub)
        f.AboutToolStripMenuItem.PerformClick()
        Modal.Expect(Of Feedback)(Sub(d)
                                      shown.Add(d.Text)
                                      d.Close()
                                  End Sub)
        f.FeedbackToolStripMenuItem.PerformClick()
        Assert.Equal(New String() {"About", "Feedback"}, shown.ToArray())

        Dim folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "v7settings" & Guid.NewGuid().ToString("N"))
        Modal.Expect(Of Settings)(Sub(d)
                                      d.TextBox1.Text = folder
                                      d.Button1.PerformClick()
                                  End Sub)
        f.SettingsToolStripMenuItem.PerformClick()
        Assert.True(System.IO.Directory.Exists(folder))
        Assert.Equal(folder & "\", f.OpenFileDialog1.InitialDirectory)

        ' Without the update site the check says so; with it, it says which version is current.
        Modal.Messages.Clear()
        Modal.Expect(Function(d) d.GetType().Name = "MessageBoxForm" OrElse TypeOf d Is Update, Sub(d)
                                                                                                  Modal.Messages.Add(d.GetType().Name)
                                                                                                  d.Close()
                                                                                              End Sub)
        f.CheckForUpdatesToolStripMenuItem.PerformClick()
        Assert.Single(Modal.Messages)

        f.BackToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.True(My.Forms.Auswahl.Visible)
        Assert.False(f.Visible)

        Dim g As Linuxv7 = OpenEditor()
        g.ExitToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
