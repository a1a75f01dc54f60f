Imports System.IO

''' <summary>
''' The Viance editor as the selection window opens it (its default instance): settings set on the
''' tabs, then the File and View items clicked, with their dialogs answered through Modal.
''' </summary>
Public Class VianceTests

    ''' <summary>New, confirmed: every test starts from an empty editor.</summary>
    Private Shared Function Editor() As Viance
        Dim f As Viance = My.Forms.Viance
        f.Show()
        GlobalVar.guilanguage = "en-US"
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Return f
    End Function

    ''' <summary>One setting or more on each tab, in lower case (Open reads values lower case).</summary>
    Private Shared Sub SetEveryTab(ByVal f As Viance)
        f.TextBox1.Text = "fs1"
        f.TextBox2.Text = "/wlx"
        Pick(f.ComboBox153, "PXE - LAN")
        Pick(f.ComboBox154, "USB")
        Pick(f.ComboBox155, "Hard Disk")
        Pick(f.ComboBox28, "Russian")
        Pick(f.ComboBox35, "19200")
        Pick(f.ComboBox39, "XON/XOFF")
        f.NumericUpDown1.Value = 40
        Pick(f.ComboBox24, "1280x1024")
        f.TabControl1.SelectedTab = f.Time
        f.TextBox24.Text = "ntp1"
        Pick(f.ComboBox13, "24-hour format")
        Pick(f.ComboBox14, "America")
        Pick(f.ComboBox15, "Argentina")
        Pick(f.ComboBox48, "Cordoba")
        f.TextBox20.Text = "tc01"
        f.TextBox36.Text = "secret"
        f.NumericUpDown2.Value = 3
        Pick(f.ComboBox30, "LPT1")
        f.TextBox32.Text = "office"
        f.CheckBox28.Checked = True
        f.CheckBox37.Checked = True
        f.TextBox23.Text = "lp1"
        f.TextBox27.Text = "printhost"
        f.TextBox28.Text = "raw"
    End Sub

    ''' <summary>Generate into a new folder, answering the folder dialog and the message.</summary>
    Private Shared Function Generate(ByVal f As Viance) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "viance" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        GlobalVar.settings_path = folder
        Modal.Messages.Clear()
        Modal.ExpectDialogOk()
        Modal.ExpectMessage()
        f.GenerateToolStripMenuItem.PerformClick()
        Return Path.Combine(folder, "wlx.ini")
    End Function

    Private Shared Function DisplayGenerated(ByVal f As Viance) As String
        Dim shown As String = Nothing
        Modal.Expect(Of Display_configured_file)(Sub(d)
                                                     shown = d.RichTextBox1.Text
                                                     d.Schliessen.PerformClick()
                                                 End Sub)
        f.DisplayGeneratedFileToolStripMenuItem.PerformClick()
        Return shown
    End Function

    <Fact>
    Public Sub OpensFromTheSelectionWindowAndClosesIt()
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\\BelteNex\\ConfGen")
            k.SetValue("NoAutoUpdate", "1")
            k.SetValue("UseWizard", "0")
        End Using
        GlobalVar.showsplash = False
        ' A fresh editor, so that its Load runs again.
        My.Forms.Viance = Nothing
        Dim choose As Auswahl = My.Forms.Auswahl
        choose.Show()
        choose.RadioButton6.Checked = True
        choose.OK_Button.PerformClick()
        Assert.True(My.Forms.Viance.Visible)
        Assert.True(choose.IsDisposed)
        Assert.Equal("Viance configuration", My.Forms.Viance.Text)
    End Sub

    <Fact>
    Public Sub GenerateWritesTheSettingsOfEveryTab()
        Dim f As Viance = Editor()
        SetEveryTab(f)
        Dim ini As String = Generate(f)
        Dim lines() As String = File.ReadAllLines(ini)
        Assert.StartsWith("The file wlx.ini was successfully created", Modal.Messages(0))
        For Each expected As String In {"Fileserver=fs1", "Rootpath=/wlx", "Bootorder=PUH", "Keyboard=ru,us", "AudioVolume=40",
                                        "Serial=COM1 Baud=19200 Parity=None Stop=1 Size=5 Flow=XON/XOFF", "Resolution=1280x1024",
                                        "Timeserver=ntp1", "Timeformat=""24-hour format""", "TimeZone=""America/Argentina/Cordoba"" ManualOverride=1",
                                        "TerminalName=tc01", "maxvncd=3", "VncPasswd=secret",
                                        "Printer=LPT1 Name=""office"" Enable=yes ", "Printer=LPD Name=lp1 Host=printhost Queue=""raw"" "}
            Assert.Contains(expected, lines)
        Next
    End Sub

    <Fact>
    Public Sub DisplayGeneratedFileShowsTheSameFileEachTime()
        Dim f As Viance = Editor()
        Pick(f.ComboBox14, "Europe")
        Pick(f.ComboBox40, "Berlin")
        Dim first As String = DisplayGenerated(f)
        Assert.Contains("TimeZone=""Europe/Berlin"" ManualOverride=1", first)
        ' generate extends the zone in place: a second run must not give Europe/Berlin/Berlin.
        Assert.Equal(first, DisplayGenerated(f))
        Assert.Equal(first, File.ReadAllText(Generate(f)))
    End Sub

    <Fact>
    Public Sub TimeZoneShowsOnlyTheRegionAndCityBoxesOfTheChoice()
        Dim f As Viance = Editor()
        f.TabControl1.SelectedTab = f.Time
        Assert.False(f.ComboBox40.Visible)
        Pick(f.ComboBox14, "Europe")
        Pick(f.ComboBox40, "Berlin")
        Assert.True(f.ComboBox40.Visible)
        Pick(f.ComboBox14, "America")
        Assert.False(f.ComboBox40.Visible)
        Assert.False(f.ComboBox48.Visible)
        Pick(f.ComboBox15, "Argentina")
        Assert.True(f.ComboBox48.Visible)
        Assert.True(f.Label29.Visible)
        Pick(f.ComboBox48, "Salta")
        Pick(f.ComboBox15, "Chicago")
        Assert.False(f.ComboBox48.Visible)
        ' The region and city of earlier choices are not written.
        Assert.Contains("TimeZone=""America/Chicago"" ManualOverride=1", DisplayGenerated(f))
    End Sub

    <Fact>
    Public Sub NewClearsOnlyWhenConfirmed()
        Dim f As Viance = Editor()
        SetEveryTab(f)
        Modal.Expect(Of Clear_all)(Sub(c) c.Schliessen.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Assert.Equal("fs1", f.TextBox1.Text)
        Assert.Contains("Fileserver=fs1", DisplayGenerated(f))
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        Assert.Equal("", f.TextBox1.Text)
        Assert.Equal("", f.ComboBox28.Text)
        Assert.False(f.ComboBox15.Visible)
        Dim empty As String = DisplayGenerated(f)
        Assert.DoesNotContain("=", empty)
    End Sub

    <Fact>
    Public Sub OpenBringsBackWhatGenerateWroteAndDisplayLoadedFileShowsIt()
        Dim f As Viance = Editor()
        SetEveryTab(f)
        f.TextBox2.Text = "/wlx/site=berlin"
        f.NumericUpDown3.Text = "7"
        Dim ini As String = Generate(f)
        Modal.Expect(Of Clear_all)(Sub(c) c.Yes_Button.PerformClick())
        f.NewToolStripMenuItem.PerformClick()
        GlobalVar.settings_path = Path.GetDirectoryName(ini)
        f.OpenFileDialog1.FileName = ini
        Modal.ExpectDialogOk()
        f.OpenToolStripMenuItem.PerformClick()
        Assert.Equal("fs1", f.TextBox1.Text)
        Assert.Equal("PXE - LAN", f.ComboBox153.Text)
        Assert.Equal("Russian", f.ComboBox28.Text)
        Assert.Equal("Cordoba", f.ComboBox48.Text)
        Assert.Equal("LPT1", f.ComboBox30.Text)
        Assert.Equal("3", f.NumericUpDown2.Text)
        Dim shown As String = Nothing
        Modal.Expect(Of Display_opened_file)(Sub(d)
                                                 shown = d.RichTextBox1.Text
                                                 d.Schliessen.PerformClick()
                                             End Sub)
        f.DisplayLoadedFileToolStripMenuItem.PerformClick()
        Assert.Equal(File.ReadAllText(ini), shown)
        ' Generated again, the file is the same: every setting came back into its field too.
        Assert.Equal(File.ReadAllText(ini), File.ReadAllText(Generate(f)))
        ' So after a second Open of the same file.
        f.OpenFileDialog1.FileName = ini
        Modal.ExpectDialogOk()
        f.OpenToolStripMenuItem.PerformClick()
        Assert.Equal(File.ReadAllText(ini), File.ReadAllText(Generate(f)))
        ' A boot order of one letter sets the first slot, and the lines after it are read.
        File.WriteAllText(ini, "Bootorder=H" & vbCrLf & "FileServer=fs2" & vbCrLf)
        Modal.ExpectDialogOk()
        f.OpenToolStripMenuItem.PerformClick()
        Assert.Equal("Hard Disk", f.ComboBox153.Text)
        Assert.Equal("fs2", f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub DisplayLoadedFileAfterACancelledOpenSaysNoFile()
        Dim f As Viance = Editor()
        GlobalVar.settings_path = Path.GetTempPath()
        Modal.Expect(Function(d) d.GetType().Name = "DialogForm", Sub(d) d.CancelButton.PerformClick())
        f.OpenToolStripMenuItem.PerformClick()
        Modal.Messages.Clear()
        Modal.ExpectMessage()
        f.DisplayLoadedFileToolStripMenuItem.PerformClick()
        Assert.Equal("No file has been opened", Modal.Messages(0))
    End Sub
End Class
