Imports System.IO
Imports System.Reflection

''' <summary>
''' The Linux editor as the selection window opens it (its default instance): its session lists,
''' its value handlers and its Extras and Help items, with their dialogs answered through Modal.
''' </summary>
Public Class LinuxFormTests

    Private Shared Function Editor() As Linux
        GlobalVar.guilanguage = "en-US"
        GlobalVar.newconfig = False
        GlobalVar.Cancled = False
        GlobalVar.linux_ff_open = False
        Dim f As Linux = My.Forms.Linux
        f.Show()
        Return f
    End Function

    Private Shared Function Field(ByVal f As Linux, ByVal name As String) As Object
        Return GetType(Linux).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>Answers the next session dialog of this type: a description, then OK.</summary>
    Private Shared Sub Answer(ByVal dialog As Type, ByVal box As String, ByVal text As String)
        Modal.Expect(Function(d) d.GetType() Is dialog, Sub(d)
                                                             d.Controls.Find(box, True)(0).Text = text
                                                             CType(d.Controls.Find("Button1", True)(0), Button).PerformClick()
                                                         End Sub)
    End Sub

    ''' <summary>Clicks a row as a user does: it becomes the selected and the focused row.</summary>
    Private Shared Sub ClickRow(ByVal lv As ListView, ByVal row As Integer)
        lv.Items(row).Selected = True
        lv.Items(row).Focused = True
    End Sub

    <Fact>
    Public Sub OpensFromTheSelectionWindowAndClosesIt()
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\\BelteNex\\ConfGen")
            k.SetValue("NoAutoUpdate", "1")
            k.SetValue("UseWizard", "0")
        End Using
        GlobalVar.showsplash = False
        ' An editor left open by another test would not load again: start from a new one.
        My.Forms.Linux.Dispose()
        Dim choose As Auswahl = My.Forms.Auswahl
        choose.Show()
        choose.RadioButton2.Checked = True
        choose.OK_Button.PerformClick()
        Assert.True(My.Forms.Linux.Visible)
        Assert.True(choose.IsDisposed)
        Assert.Equal("Linux thin client configuration", My.Forms.Linux.Text)
        Assert.Equal("Hard Disk", My.Forms.Linux.ComboBox153.Items(0))
    End Sub

    ''' <summary>
    ''' Two sessions added, the first edited, the second removed: row i of the list and entry i
    ''' of the array stay the same session throughout.
    ''' </summary>
    <Theory>
    <InlineData("ICA")>
    <InlineData("RDP")>
    <InlineData("Browser")>
    <InlineData("TEC")>
    <InlineData("SSH")>
    <InlineData("XDMCP")>
    <InlineData("VNC")>
    <InlineData("NX")>
    Public Sub SessionListKeepsRowsAndArrayInStep(ByVal kind As String)
        Dim f As Linux = Editor()
        Dim lv As ListView, add, edit, remove As Button, dialog As Type, box As String, sessions As ArrayList
        Select Case kind
            Case "ICA" : lv = f.ListView1 : add = f.Add : edit = f.Edit_Linux_ICA : remove = f.Remove : dialog = GetType(Linux_ICA) : box = "icadescription" : sessions = GlobalVar.globallicaArray
            Case "RDP" : lv = f.ListView2 : add = f.AddRDP : edit = f.Edit_Linux_RDP : remove = f.RemoveRDP : dialog = GetType(Linux_RDP) : box = "rdpdescription" : sessions = GlobalVar.globallrdpArray
            Case "Browser" : lv = f.ListView3 : add = f.AddFF : edit = f.Edit_Linux_Firefox : remove = f.RemoveFF : dialog = GetType(Linux_Firefox) : box = "ffdescription" : sessions = GlobalVar.globallfireArray
            Case "TEC" : lv = f.ListView4 : add = f.AddTEC : edit = f.Edit_Linux_TEC : remove = f.RemoveTEC : dialog = GetType(Linux_TEC) : box = "Description" : sessions = GlobalVar.globalltecArray
            Case "SSH" : lv = f.ListView5 : add = f.AddSSH : edit = f.Edit_Linux_SSH : remove = f.RemoveSSH : dialog = GetType(Linux_SSH) : box = "sshdescription" : sessions = GlobalVar.globallsshArray
            Case "XDMCP" : lv = f.ListView6 : add = f.AddXDMCP : edit = f.Edit_Linux_XDMCP : remove = f.RemoveXDMCP : dialog = GetType(Linux_XDMCP) : box = "xdmcpdescription" : sessions = GlobalVar.globallxdmcpArray
            Case "VNC" : lv = f.ListView7 : add = f.AddVNC : edit = f.Edit_Linux_VNC : remove = f.RemoveVNC : dialog = GetType(Linux_VNC) : box = "vncdescription" : sessions = GlobalVar.globallvncArray
            Case Else : lv = f.ListView8 : add = f.Button4 : edit = f.Button1 : remove = f.Button3 : dialog = GetType(Linux_NX) : box = "nxdescription" : sessions = GlobalVar.globallnxArray
        End Select
        f.TabControl1.SelectedTab = If(kind = "ICA", f.ICA, CType(lv.Parent, TabPage))
        f.TabControl3.SelectedTab = f.TabPage2
        lv.Items.Clear()
        sessions.Clear()

        Answer(dialog, box, "one")
        add.PerformClick()
        Answer(dialog, box, "two")
        add.PerformClick()
        ClickRow(lv, 0)
        Answer(dialog, box, "first")
        edit.PerformClick()
        Assert.Equal({"first", "two"}, From row As ListViewItem In lv.Items Select row.SubItems(1).Text)
        Assert.Equal({"first", "two"}, From s As Object In sessions Select CStr(s.description))

        ClickRow(lv, 1)
        remove.PerformClick()
        Assert.Equal({"first"}, From row As ListViewItem In lv.Items Select row.SubItems(1).Text)
        Assert.Equal({"first"}, From s As Object In sessions Select CStr(s.description))
    End Sub

    ''' <summary>Each value handler named in the mission stores its control's value.</summary>
    <Fact>
    Public Sub ValueHandlersStoreTheirFields()
        Dim f As Linux = Editor()
        Dim fields As New Dictionary(Of String, String) From {
            {"ComboBox71", "dualmode"}, {"ComboBox72", "dualprimaryscreen"}, {"ComboBox73", "dualprimaryresolution"},
            {"ComboBox74", "dualprimaryrefresh"}, {"ComboBox77", "dualsecondaryresolution"}, {"ComboBox78", "dualsecondaryrefresh"},
            {"ComboBox85", "TimeZone"}, {"ComboBox86", "DaylightName"}, {"ComboBox87", "TimeZoneName"},
            {"ComboBox93", "Startmm"}, {"ComboBox91", "Startww"}, {"ComboBox90", "Startdd"},
            {"ComboBox92", "Endmm"}, {"ComboBox89", "Endww"}, {"ComboBox88", "Enddd"},
            {"TextBox9", "beeppitch"}, {"TextBox20", "beepduration"}, {"TextBox22", "bootsplashscreen"}}
        Dim chars() As Integer = {12, 15, 16, 17, 18, 25, 46, 48, 49, 50, 70, 68, 66, 64, 62}
        Dim shifts() As Integer = {51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 69, 67, 65, 63, 61}
        For n As Integer = 1 To 15
            fields.Add("ComboBox" & chars(n - 1), "hotkey" & n)
            fields.Add("ComboBox" & shifts(n - 1), "hotkey" & n & "a")
        Next
        For Each pair In fields
            Dim c As Control = f.Controls.Find(pair.Key, True)(0)
            If TypeOf c Is ComboBox Then
                CType(c, ComboBox).SelectedIndex = 1
            Else
                c.Text = "x" & pair.Key
            End If
            Assert.Equal(c.Text, Field(f, pair.Value))
        Next
        Assert.True(Field(f, "hotkeyenable"))
        f.NumericUpDown1.Value = 7
        Assert.Equal("7", Field(f, "beepvolume"))

        ' The two check boxes fill what they depend on.
        f.ComboBox9.Text = ""
        f.CheckBox2.Checked = False
        f.CheckBox2.Checked = True
        Assert.Equal("bottom", f.ComboBox9.Text)
        f.CheckBox12.Checked = False
        f.CheckBox13.Checked = False
        f.CheckBox13.Checked = True
        Assert.True(f.CheckBox12.Checked)
    End Sub

    <Fact>
    Public Sub AboutAndFeedbackOpenTheirDialogs()
        Dim f As Linux = Editor()
        Dim shown As New List(Of String)
        Modal.Expect(Of Über)(Sub(d)
                                  shown.Add(d.RichTextBox1.Text)
                                  d.Schliessen.PerformClick()
                              End Sub)
        f.AboutToolStripMenuItem.PerformClick()
        Modal.Expect(Of Feedback)(Sub(d)
                                      shown.Add(d.RichTextBox1.Text)
                                      d.Schliessen.PerformClick()
                                  End Sub)
        f.FeedbackToolStripMenuItem.PerformClick()
        Assert.Equal(2, shown.Count)
        Assert.Contains("Version", shown(0))
        Assert.Contains("support@", shown(1))
    End Sub

    <Fact>
    Public Sub SettingsStoresTheFolderAndOpenStartsThere()
        Dim f As Linux = Editor()
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\\BelteNex\\ConfGen").Close()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "linux" & Guid.NewGuid().ToString("N"), "configs")
        Modal.Expect(Of Settings)(Sub(d)
                                      d.TextBox1.Text = folder
                                      d.Button1.PerformClick()
                                  End Sub)
        f.SettingsToolStripMenuItem.PerformClick()
        Assert.True(Directory.Exists(folder))
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen")
            Assert.Equal(folder, k.GetValue("DefaultPath"))
        End Using
        Assert.Equal(folder & "\", GlobalVar.settings_path)
        Assert.Equal(GlobalVar.settings_path, f.OpenFileDialog1.InitialDirectory)
    End Sub

    <Fact>
    Public Sub CheckForUpdatesTellsWhenTheSiteCannotBeReached()
        Dim f As Linux = Editor()
        VersionServer.Serve("Not Found")
        Modal.Messages.Clear()
        Modal.ExpectMessage()
        f.CheckForUpdatesToolStripMenuItem.PerformClick()
        Assert.Equal({"No network connection or website unavailable"}, Modal.Messages)
    End Sub
End Class
