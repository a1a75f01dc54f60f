Imports System.IO
Imports System.Reflection

''' <summary>
''' The WTOS wizard as the selection window opens it with "use wizard" ticked: its hand-over to
''' the editor (preset controls, sessions, generated wnos.ini), its help and its Cancel.
''' </summary>
Public Class WTOSWizardTests

    Private Shared Function OpenWizard() As WTOS_wizard
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\\BelteNex\\ConfGen")
            k.SetValue("NoAutoUpdate", "1")
        End Using
        GlobalVar.guilanguage = "en-US"
        GlobalVar.showsplash = False
        GlobalVar.newconfig = False
        GlobalVar.xenith_used = False
        GlobalVar.globalicaArray.Clear()
        GlobalVar.globalrdpArray.Clear()
        GlobalVar.wtos_ica_index = 0
        GlobalVar.wtos_rdp_index = 0
        My.Forms.WTOS = Nothing
        My.Forms.WTOS_wizard = Nothing
        Dim choose As Auswahl = My.Forms.Auswahl
        choose.Show()
        choose.RadioButton1.Checked = True
        choose.use_wizard.Checked = True
        choose.OK_Button.PerformClick()
        ' OK stored "use wizard"; later tests open the selection window without it. The key is
        ' written under the very name OK uses (doubled backslashes), or Mono keeps two copies of
        ' it and OK's copy wins.
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
            k.SetValue("UseWizard", "0")
        End Using
        Dim w As WTOS_wizard = My.Forms.WTOS_wizard
        Assert.True(w.Visible)
        Return w
    End Function

    ''' <summary>
    ''' Keyboard, time zone, an application server with a published application and a remote
    ''' desktop server with user and password: Finish, a folder, and the editor opens with those
    ''' values in its controls and sessions while the folder holds a wnos.ini with them.
    ''' </summary>
    <Fact>
    Public Sub FinishPresetsTheEditorAndWritesWnosIni()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "wizard" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim w As WTOS_wizard = OpenWizard()
        Pick(w.privilege, "Low")
        Pick(w.keyboard, "German")
        Pick(w.resolution, "1280x1024")
        Pick(w.timezone, "GMT + 01:00")
        w.timeserver.Text = "ntp1"
        w.timemode.Checked = True
        w.XA_select.Checked = True
        w.XA_IP.Text = "10.0.0.5"
        w.XA_domain.Text = "corp"
        w.XA_PubApp_select.Checked = True
        w.XA_PubApp.Text = "Mailer"
        w.RDS_select.Checked = True
        w.RDS_IP.Text = "ts1"
        w.RDS_User.Text = "bob"
        w.RDS_Password.Text = "pw1"
        w.RDS_domain.Text = "corp"
        ' The editor's constructor asks for the folder (its dialog starts without a path), then
        ' generate reports the file.
        Modal.Messages.Clear()
        Modal.Expect(Function(d) d.GetType().Name = "DialogForm", Sub(d)
                                                                     Dim owner As FolderBrowserDialog = CType(d.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d), FolderBrowserDialog)
                                                                     owner.SelectedPath = folder
                                                                     d.AcceptButton.PerformClick()
                                                                 End Sub)
        Modal.ExpectMessage()
        w.Finish_Button.PerformClick()
        GlobalVar.wizard_active = False

        Dim f As WTOS = My.Forms.WTOS
        Assert.True(f.Visible)
        Assert.True(w.IsDisposed)
        Assert.Equal("The file wnos.ini was successfully created in folder " & folder, Modal.Messages(0))
        Assert.Equal("Low", f.ComboBox33.Text)
        Assert.Equal("German", f.ComboBox28.Text)
        Assert.Equal("1280x1024", f.ComboBox24.Text)
        Assert.Equal("GMT + 01:00", f.ComboBox14.Text)
        Assert.Equal(f.ComboBox14.Items.IndexOf("GMT + 01:00"), f.ComboBox14.SelectedIndex)
        Assert.Equal("24-hour format", f.ComboBox13.Text)
        Assert.Equal("ntp1", f.TextBox24.Text)
        Assert.Equal("Mailer", f.ListView2.Items(0).SubItems(3).Text)
        Assert.Equal("10.0.0.5", CType(GlobalVar.globalicaArray(0), GlobalVar.ica).browser)
        Assert.Equal("ts1", f.ListView1.Items(0).SubItems(2).Text)
        Assert.Equal("bob", CType(GlobalVar.globalrdpArray(0), GlobalVar.rdp).username)

        Dim lines() As String = File.ReadAllLines(Path.Combine(folder, "wnos.ini"))
        For Each expected As String In {"Privilege=Low", "Language=Ge", "Resolution=1280x1024", "TimeServer=ntp1", "TimeFormat=""24-hour format""",
                                        "TimeZone=""GMT + 01:00"" ManualOverride=yes", "Connect=ICA \", vbTab & "Application=Mailer \", vbTab & "BrowserIP=10.0.0.5 \",
                                        "Connect=RDP \", vbTab & "Host=ts1 \", vbTab & "Username=bob \", vbTab & "Password=pw1 \"}
            Assert.Contains(expected, lines)
        Next
        f.Close()
    End Sub

    ''' <summary>
    ''' Help opens the wizard's tips; Cancel goes back to the selection window, opens no editor and
    ''' hands nothing over.
    ''' </summary>
    <Fact>
    Public Sub CancelGoesBackAndHandsNothingOver()
        Dim w As WTOS_wizard = OpenWizard()
        Dim tips As String = Nothing
        Modal.Expect(Of Wizard_Tips)(Sub(t)
                                         tips = t.RichTextBox1.Text
                                         t.Schliessen.PerformClick()
                                     End Sub)
        w.Help_Button.PerformClick()
        Assert.Contains("wizard", tips)

        GlobalVar.wizard_keyboard = "unchanged"
        Pick(w.keyboard, "German")
        w.Cancel_Button.PerformClick()
        GlobalVar.wizard_active = False
        Assert.True(w.IsDisposed)
        Assert.True(My.Forms.Auswahl.Visible)
        Assert.Equal("unchanged", GlobalVar.wizard_keyboard)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(o) TypeOf o Is WTOS)
        My.Forms.Auswahl.Close()
    End Sub
End Class
