Imports System.IO

''' <summary>
''' The CE form as the selection window opens it: a registry export loaded through its file dialog,
''' the company name and options set, Generate clicked and its folder dialog answered. Generate
''' works beside the program (here the test runner), where the build's stand-ins are put for it;
''' it runs bundle32.bat through libcmd.so, which tests/run preloads.
''' </summary>
Public Class CETests
    Private Shared ReadOnly Tools As String() = {"bundle32.exe", "sref.k", "rc.dll"}

    ''' <summary>The form with the stand-ins beside the program and a UTF-16 export loaded.</summary>
    Private Shared Function Editor() As CE
        GlobalVar.guilanguage = "en-US"
        ' Opening the form closes the selection window, whose making reads these.
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\\BelteNex\\ConfGen")
            k.SetValue("Language", "en-US")
            k.SetValue("NoAutoUpdate", "1")
        End Using
        ' Generate appends to params.tmp and deletes it only after a finished run.
        System.IO.File.Delete(Path.Combine(Application.StartupPath, "params.tmp"))
        For Each tool As String In Tools
            System.IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, tool), Path.Combine(Application.StartupPath, tool), True)
        Next
        Dim export As String = Path.Combine(Path.GetTempPath(), "ce" & Guid.NewGuid().ToString("N") & ".reg")
        System.IO.File.WriteAllText(export, "Windows Registry Editor Version 5.00" & vbCrLf & "; exported" & vbCrLf &
                                    "[HKEY_LOCAL_MACHINE\ImageUpgrade\Addons\X]" & vbCrLf & """Build""=""0042""" & vbCrLf &
                                    "[HKEY_LOCAL_MACHINE\Software\Demo]" & vbCrLf & """Home""=""intranet.example""" & vbCrLf, System.Text.Encoding.Unicode)
        Dim f As CE = My.Forms.CE
        f.Show()
        f.OpenFileDialog1.FileName = export
        Modal.ExpectDialogOk()
        f.CE_Load_Settings.PerformClick()
        Assert.Equal(export, f.TXT_Input_Settings_reg.Text)
        Return f
    End Function

    ''' <summary>Generate into a new folder; returns the folder.</summary>
    Private Shared Function Generate(ByVal f As CE, ByVal answerFolder As Boolean) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "ceout" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        f.FolderBrowserDialog1.SelectedPath = folder
        Modal.Messages.Clear()
        If answerFolder Then Modal.ExpectDialogOk()
        Modal.ExpectMessage()
        Try
            f.GenerateToolStripMenuItem.PerformClick()
        Catch
            ' Answers the message that Generate did not reach, so the next test's dialogs are answered.
            MessageBox.Show("Generate failed")
            Throw
        End Try
        Return folder
    End Function

    Private Shared Sub Done(ByVal f As CE)
        f.Close()
        For Each tool As String In Tools
            System.IO.File.Delete(Path.Combine(Application.StartupPath, tool))
        Next
    End Sub

    ''' <summary>Whether the bundle holds text as the UTF-16 that setting9999.reg is written in.</summary>
    Private Shared Function Holds(ByVal bundle As Byte(), ByVal text As String) As Boolean
        Dim wanted As Byte() = System.Text.Encoding.Unicode.GetBytes(text)
        For k As Integer = 0 To bundle.Length - wanted.Length
            Dim j As Integer = 0
            While j < wanted.Length AndAlso bundle(k + j) = wanted(j)
                j += 1
            End While
            If j = wanted.Length Then Return True
        Next
        Return False
    End Function

    <Fact>
    Public Sub GenerateWritesParamsIniAndConfigBinThenNewClears()
        Dim f As CE = Editor()
        Try
            ' Loading the export again replaces the first load.
            Modal.ExpectDialogOk()
            f.CE_Load_Settings.PerformClick()
            f.TXT_Company_name.Text = "Acme Corp"
            f.TXT_Addon_Build.Value = 7
            f.CheckBox1.Checked = False
            For Each off As CheckBox In {f.CheckBox4, f.CheckBox5, f.CheckBox6, f.CheckBox7}
                off.Checked = False
            Next
            Dim folder As String = Generate(f, True)

            Assert.Contains("successfully created in folder " & folder, Modal.Messages(0))
            Dim params As String = System.IO.File.ReadAllText(Path.Combine(folder, "params.ini"))
            Assert.StartsWith("[Image]", params)
            Assert.Contains("Customer=Acme Corp" & Environment.NewLine, params)
            Assert.Contains("AddonBuild=0007" & Environment.NewLine, params)
            Assert.Contains("ImageFileName=Config.bin", params)
            Dim bundle As Byte() = System.IO.File.ReadAllBytes(Path.Combine(folder, "config.bin"))
            Assert.True(Holds(bundle, """Name""=""CONFIG: Custom Configuration, Acme Corp Version 1.0"""))
            Assert.True(Holds(bundle, "\ICA\Connections\_DeleteValue_]"))
            Assert.True(Holds(bundle, "\RDP\Connections\_DeleteValue_]"))
            Assert.False(Holds(bundle, "\IE\Connections\_DeleteValue_]"))
            Assert.False(Holds(bundle, "TerminalSecurity"))
            Assert.True(Holds(bundle, "[HKEY_LOCAL_MACHINE\ImageUpgrade\Temp]"))
            Assert.True(Holds(bundle, "[HKEY_LOCAL_MACHINE\ImageUpgradeBackup\Addons\X]"))
            Assert.False(Holds(bundle, "ImageUpgradeBackupBackup"))
            Assert.True(Holds(bundle, """Home""=""intranet.example"""))
            ' setting9999.reg, the bundle's entry "name size" and its bytes, ends in the export's last line.
            Dim bundled As String = System.Text.Encoding.GetEncoding(28591).GetString(bundle)
            Dim head As Integer = bundled.IndexOf("setting9999.reg ")
            Dim entry As Integer = bundled.IndexOf(vbLf, head) + 1
            Dim size As Integer = CInt(bundled.Substring(head + 16, entry - head - 17))
            Assert.EndsWith("""Home""=""intranet.example""", System.Text.Encoding.Unicode.GetString(bundle, entry, size).TrimEnd(vbCr(0), vbLf(0)))
            Assert.False(Holds(bundle, "; exported"))
            Assert.False(System.IO.File.Exists(Path.Combine(Application.StartupPath, "setting9999.reg")))

            f.NewToolStripMenuItem.PerformClick()
            Assert.Equal("", f.TXT_Input_Settings_reg.Text)
            Assert.Equal("", f.TXT_Company_name.Text)
            Assert.Equal(1D, f.TXT_Addon_Build.Value)
        Finally
            Done(f)
        End Try
    End Sub

    ''' <summary>Help, Check for updates with the server down: the message, and the form stays open.</summary>
    <Fact>
    Public Sub CheckForUpdatesWithTheServerDownShowsTheMessage()
        Dim f As CE = Editor()
        Dim proxy As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
        Try
            ' A proxy that nothing listens on: the request fails as with no network.
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9")
            Modal.Messages.Clear()
            Modal.ExpectMessage()
            f.CheckForUpdatesToolStripMenuItem.PerformClick()
            Assert.Equal({"No network connection or website unavailable"}, Modal.Messages)
            Assert.True(f.Visible)
        Finally
            Net.WebRequest.DefaultWebProxy = proxy
            Done(f)
        End Try
    End Sub

    ''' <summary>No company name, or one longer than 16 characters: the code's message, no folder
    ''' dialog, nothing written.</summary>
    <Fact>
    Public Sub GenerateRefusesAMissingOrTooLongCompanyName()
        Dim f As CE = Editor()
        Try
            f.TXT_Company_name.Text = ""
            Dim folder As String = Generate(f, False)
            Assert.Equal("You have to load a CE Registry File and enter a Company Name", Modal.Messages(0))
            Assert.Empty(Directory.GetFileSystemEntries(folder))

            f.TXT_Company_name.Text = "Seventeen chars!!"
            folder = Generate(f, False)
            Assert.Equal("Please limit Company Name to 16 characters or less", Modal.Messages(0))
            Assert.Empty(Directory.GetFileSystemEntries(folder))
        Finally
            Done(f)
        End Try
    End Sub
End Class
