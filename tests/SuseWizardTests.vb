''' <summary>
''' The Linuxv7 wizard, started from the selection window with "use wizard" ticked: Finish hands
''' its values to the editor, which presets itself and writes wlx.ini; Cancel goes back.
''' </summary>
Public Class SuseWizardTests

    ''' <summary>The selection window with Linuxv7 and the wizard chosen, then OK.</summary>
    Private Shared Function StartWizard() As Suse_wizard
        Dim k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\\BelteNex\\ConfGen")
        k.SetValue("Language", "en-US")
        k.SetValue("NoAutoUpdate", "1")
        k.Close()
        GlobalVar.showsplash = False
        For Each list As ArrayList In New ArrayList() {globalv7icaArray, globalv7rdpArray, globalv7fireArray, globalv7vdmArray}
            list.Clear()
        Next
        ' Written with "/": under Mono, File.Exists and File.Delete do not find a "c:\" path.
        System.IO.File.Delete("c:/wlx.ini")
        Dim a As Auswahl = My.Forms.Auswahl
        a.Show()
        a.RadioButton5.Checked = True
        a.use_wizard.Checked = True
        a.OK_Button.PerformClick()
        Return My.Forms.Suse_wizard
    End Function

    <Fact>
    Public Sub FinishPresetsTheEditorAndWritesWlxIni()
        Dim w As Suse_wizard = StartWizard()
        w.keyboard.Text = "German"
        w.timezone.Text = "Europe"
        w.timezoneregion.Text = "Berlin"
        w.rdsselect.Checked = True
        w.rdsip.Text = "rds.example"
        w.rdsuser.Text = "anna"
        w.rdspassword.Text = "secret"
        w.viewselect.Checked = True
        w.viewip.Text = "view.example"
        w.viewssl.Checked = True
        w.ffselect.Checked = True
        w.ffurl.Text = "http://intranet.example"
        w.ffdescription.Text = "intranet"
        ' The folder dialog is answered without a folder: the file goes to c:\.
        Modal.ExpectDialogOk()
        Modal.ExpectMessage()
        w.Button3.PerformClick()

        Dim f As Linuxv7 = My.Forms.Linuxv7
        Assert.True(w.IsDisposed)
        Assert.Equal("German", f.ComboBox28.Text)
        Assert.Equal("Berlin", f.ComboBox40.Text)
        Assert.Equal(New Integer() {1, 1, 1}, New Integer() {f.ListView2.Items.Count, f.ListView8.Items.Count, f.ListView3.Items.Count})
        Dim ini As String = System.IO.File.ReadAllText("c:/wlx.ini")
        f.Close()
        System.IO.File.Delete("c:/wlx.ini")
        For Each line As String In New String() {"Keyboard=de", "TimeZone=""Europe/Berlin""", "DefaultUser=Guest", _
                                                 "Connect=RDP \" & vbCrLf & "Host=rds.example \", "Username=anna \", "Password=secret \", _
                                                 "Connect=vmware_viewclient \", "Port=443 \", "UseSSL=yes \", _
                                                 "Connect=Browser \" & vbCrLf & "Description=intranet \" & vbCrLf & "URL=http://intranet.example \"}
            Assert.Contains(line, ini)
        Next
    End Sub

    <Fact>
    Public Sub CancelGoesBackToTheSelectionWindowAndWritesNothing()
        Dim w As Suse_wizard = StartWizard()
        ' Help shows the wizard tips.
        Dim tips As Boolean = False
        Modal.Expect(Of Wizard_Tips)(Sub(t)
                                         tips = True
                                         t.Schliessen.PerformClick()
                                     End Sub)
        w.Button1.PerformClick()
        Assert.True(tips)
        w.keyboard.Text = "German"
        w.Button2.PerformClick()
        Assert.True(w.IsDisposed)
        Assert.True(My.Forms.Auswahl.Visible)
        For Each o As Form In Application.OpenForms
            Assert.False(TypeOf o Is Linuxv7)
        Next
        Assert.False(System.IO.File.Exists("c:/wlx.ini"))
        My.Forms.Auswahl.Close()
    End Sub
End Class
