Imports System.IO

''' <summary>
''' The WTOS editor as the selection window opens it: settings on its tabs and sessions in its
''' lists, then File > Generate, New, Open and View > Display loaded / configured file, their
''' dialogs answered through Modal.
''' </summary>
Public Class WTOSFileTests

    ''' <summary>A new editor (Xenith or not), cleared by New as a user confirms it.</summary>
    Friend Shared Function Editor() As WTOS
        GlobalVar.guilanguage = "en-US"
        GlobalVar.wizard_active = False
        My.Forms.WTOS = Nothing
        GlobalVar.xenith_used = False
        Dim f As WTOS = My.Forms.WTOS
        f.Show()
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Return f
    End Function

    ''' <summary>A session added to its list and array as the session dialogs add it.</summary>
    Private Shared Sub AddIca(ByVal f As WTOS, ByVal ica As GlobalVar.ica)
        GlobalVar.wtos_ica_index += 1
        GlobalVar.globalicaArray.Add(ica)
        f.ListView2.Items.Add(New ListViewItem(New String() {GlobalVar.wtos_ica_index & ".", ica.description, ica.host, ica.application}))
    End Sub

    Friend Shared Sub SetSettings(ByVal f As WTOS)
        f.TextBox1.Text = "fs1"
        Pick(f.ComboBox33, "Low")
        f.CheckBox33.Checked = True
        Pick(f.ComboBox28, "German")
        Pick(f.ComboBox24, "1280x1024")
        f.TextBox24.Text = "ntp1"
        Pick(f.ComboBox14, "GMT + 01:00")
        Pick(f.ComboBox21, "Sun")
        f.TextBox98.Text = "tc01"
        Pick(f.ComboBox47, "Yes")
        f.CheckBox41.Checked = True
        Pick(f.ComboBox30, "LPT1")
        f.TextBox32.Text = "Office Printer"
        f.CheckBox28.Checked = True
        f.TextBox34.Text = "smbhost"
        f.TextBox33.Text = "share"
        f.TextBox153.Text = "printuser"
        f.CheckBox17.Checked = True
        f.TextBox14.Text = "corp net"
        f.NumericUpDown1.Value = 12
        f.TextBox15.Text = "30"
    End Sub

    Friend Shared Sub AddSessions(ByVal f As WTOS)
        AddIca(f, New GlobalVar.ica With {.description = "Desktop", .host = "xa1", .fullscreen = True, .username = "1D2C", .encryptuser = True})
        AddIca(f, New GlobalVar.ica With {.description = "Mail", .browser = "xa2", .application = "Outlook", .reconnect = "20"})
        GlobalVar.wtos_rdp_index += 1
        Dim rdp As New GlobalVar.rdp With {.description = "Terminal server", .host = "ts1", .domain = "corp", .wallpaper = True, .theme = True, .console = True}
        GlobalVar.globalrdpArray.Add(rdp)
        f.ListView1.Items.Add(New ListViewItem(New String() {"1.", rdp.description, rdp.host}))
    End Sub

    Friend Shared Function Generate(ByVal f As WTOS) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "wtos" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        GlobalVar.settings_path = folder
        Modal.Messages.Clear()
        Modal.ExpectDialogOk()
        Modal.ExpectMessage()
        f.GenerateToolStripMenuItem.PerformClick()
        Assert.Equal("The file wnos.ini was successfully created in folder " & folder, Modal.Messages(0))
        Return Path.Combine(folder, "wnos.ini")
    End Function

    Private Shared Function DisplayConfigured(ByVal f As WTOS) As String
        Dim shown As String = Nothing
        Modal.Expect(Of Display_configured_file)(Sub(d)
                                                     shown = d.RichTextBox1.Text
                                                     d.Schliessen.PerformClick()
                                                 End Sub)
        f.DisplayConfiguredFileToolStripMenuItem.PerformClick()
        Return shown
    End Function

    Private Shared Sub Open(ByVal f As WTOS, ByVal ini As String)
        GlobalVar.settings_path = Path.GetDirectoryName(ini)
        f.OpenFileDialog1.FileName = ini
        Modal.ExpectDialogOk()
        f.OpenToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub GenerateWritesEachSettingAndSessionUnderItsKey()
        Dim f As WTOS = Editor()
        SetSettings(f)
        AddSessions(f)
        Dim lines() As String = File.ReadAllLines(Generate(f))
        For Each expected As String In {"FileServer=fs1", "Privilege=Low HidePPP=yes", "Language=Ge", "Resolution=1280x1024",
                                        "TimeServer=ntp1",
                                        "TimeZone=""GMT + 01:00"" ManualOverride=yes Daylight=yes Start=030507 End=100507",
                                        "TerminalName=tc01", "SignOn=Yes LastUserName=yes", "Printer=LPT1 Name=""Office Printer"" Enabled=yes",
                                        "SMBPrinter=\\smbhost\share Username-Enc=D5A7CEA0D4A1D2B7C5",
                                        "Device=Wireless SSID=""corp net""", "Device=audio Volume=12", "ShutdownCounter=30",
                                        "Connect=ICA \", vbTab & "Description=Desktop \", vbTab & "Host=xa1 \", vbTab & "Username-Enc=1D2C \", vbTab & "Fullscreen=yes",
                                        vbTab & "Application=Outlook \", vbTab & "BrowserIP=xa2 \", vbTab & "Reconnect=20",
                                        "Connect=RDP \", vbTab & "Description=""Terminal server"" \", vbTab & "Domain=corp \", vbTab & "Experience=9 \", vbTab & "Console=yes"}
            Assert.Contains(expected, lines)
        Next
        Assert.Equal(2, lines.Count(Function(l) l = "Connect=ICA \"))
    End Sub

    <Fact>
    Public Sub AnEmptyFormGivesAFileWithoutKeys()
        Dim f As WTOS = Editor()
        Assert.DoesNotContain("=", File.ReadAllText(Generate(f)))
    End Sub

    <Fact>
    Public Sub XenithWritesOnlyWhatItsFormShows()
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\\BelteNex\\ConfGen")
            k.SetValue("NoAutoUpdate", "1")
            k.SetValue("UseWizard", "0")
        End Using
        GlobalVar.showsplash = False
        GlobalVar.wizard_active = False
        My.Forms.WTOS = Nothing
        Dim choose As Auswahl = My.Forms.Auswahl
        choose.Show()
        choose.RadioButton7.Checked = True
        choose.OK_Button.PerformClick()
        Dim f As WTOS = My.Forms.WTOS
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        f.TextBox36.Text = "printer.map"
        Pick(f.ComboBox24, "1024x768")
        AddSessions(f)
        Dim ini As String = DisplayConfigured(f)
        Assert.Contains("Resolution=1024x768", ini)
        Assert.DoesNotContain("PrinterMap", ini)
        Assert.DoesNotContain("Connect=", ini)
        GlobalVar.xenith_used = False
    End Sub

    <Fact>
    Public Sub DisplayConfiguredFileShowsWhatGenerateWrites()
        Dim f As WTOS = Editor()
        SetSettings(f)
        AddSessions(f)
        Dim shown As String = DisplayConfigured(f)
        Assert.Contains("FileServer=fs1", shown)
        Assert.Equal(File.ReadAllText(Generate(f)), shown)
    End Sub

    <Fact>
    Public Sub NewClearsSettingsAndSessionsOnlyWhenConfirmed()
        Dim f As WTOS = Editor()
        SetSettings(f)
        AddSessions(f)
        Modal.Expect(Of Clear_all)(Sub(c) c.Schliessen.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Assert.Equal("fs1", f.TextBox1.Text)
        Assert.Equal(2, f.ListView2.Items.Count)
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Assert.Equal("", f.TextBox1.Text)
        Assert.Equal("", f.ComboBox28.Text)
        Assert.False(f.CheckBox28.Checked)
        Assert.Equal(0, f.ListView1.Items.Count + f.ListView2.Items.Count + GlobalVar.globalicaArray.Count + GlobalVar.globalrdpArray.Count)
        Assert.DoesNotContain("=", DisplayConfigured(f))
        Assert.False(GlobalVar.newconfig)
    End Sub

    <Fact>
    Public Sub OpenBringsBackEverySettingAndSessionAndGenerateAgainGivesTheSameFile()
        Dim f As WTOS = Editor()
        SetSettings(f)
        AddSessions(f)
        Dim ini As String = Generate(f)
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Open(f, ini)
        Assert.Equal("fs1", f.TextBox1.Text)
        Assert.Equal("Low", f.ComboBox33.Text)
        Assert.Equal("German", f.ComboBox28.Text)
        Assert.Equal("1280x1024", f.ComboBox24.Text)
        Assert.Equal("GMT + 01:00", f.ComboBox14.Text)
        Assert.Equal("Oct", f.ComboBox18.Text)
        Assert.Equal("LPT1", f.ComboBox30.Text)
        Assert.Equal("printuser", f.TextBox153.Text)
        Assert.Equal("corp net", f.TextBox14.Text)
        Assert.True(f.CheckBox13.Checked)
        Assert.Equal({"1.", "Desktop", "xa1", ""}, f.ListView2.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        Assert.Equal("Outlook", f.ListView2.Items(1).SubItems(3).Text)
        Dim ica As GlobalVar.ica = GlobalVar.globalicaArray(0)
        Assert.True(ica.encryptuser)
        Assert.Equal("1D2C", ica.username)
        Assert.True(CType(GlobalVar.globalrdpArray(0), GlobalVar.rdp).theme)
        Assert.Equal(File.ReadAllText(ini), File.ReadAllText(Generate(f)))
        Assert.False(GlobalVar.newconfig)
    End Sub

    <Fact>
    Public Sub DisplayLoadedFileShowsTheOpenedFileOrSaysThereIsNone()
        Dim f As WTOS = Editor()
        Modal.Messages.Clear()
        Modal.ExpectMessage()
        f.DisplayLoadedFileToolStripMenuItem.PerformClick()
        Assert.Equal("No file has been opened", Modal.Messages(0))
        Dim ini As String = Path.Combine(Path.GetTempPath(), "wtos" & Guid.NewGuid().ToString("N"), "wnos.ini")
        Directory.CreateDirectory(Path.GetDirectoryName(ini))
        File.WriteAllText(ini, "; by hand" & vbCrLf & "FileServer=fs9" & vbCrLf)
        Open(f, ini)
        Assert.Equal("fs9", f.TextBox1.Text)
        Dim shown As String = Nothing
        Modal.Expect(Of Display_opened_file)(Sub(d)
                                                 shown = d.RichTextBox1.Text
                                                 d.Schliessen.PerformClick()
                                             End Sub)
        f.DisplayLoadedFileToolStripMenuItem.PerformClick()
        Assert.Equal(File.ReadAllText(ini), shown)
    End Sub
End Class
