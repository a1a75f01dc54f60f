''' <summary>
''' Turns a loaded CE registry export into a configuration add-on and writes it to a folder the user
''' picks. Loading a file fills InputRegistry through readMeUnicode and then rewrites some of its
''' keys, so a file must be loaded before Generate uses that text. Generate builds registry text, a
''' control list and a parameter file in the application folder. It then runs bundle32.exe through a
''' batch file, copies config.tmp and params.tmp into the chosen folder as config.bin and
''' params.ini, and deletes the staged files. The checkbox handlers keep CheckBox1 checked only
''' while all six delete options are checked.
''' </summary>
Public Class CE
    ''' <summary>
    ''' Records whether the open dialog returned OK and is reset on every click, so a cancelled
    ''' dialog leaves the earlier file's text in place.
    ''' </summary>
    Private readfile As Boolean = False
    ''' <summary>
    ''' InputRegistry is the only state shared between loading and generating. The other strings are
    ''' rebuilt from scratch on each Generate click.
    ''' </summary>
    Private InputRegistry, OutputRegistry, build, buildnumber, addon_name, plattform, addon_config, factory_reg, del_ica, del_rdp, del_tec, del_ie, del_Ptec, del_sec, control_txt, params_ini, AppPath, bundle32_bat, filepath As String
    ''' <summary>
    ''' Holds the parts of the update reply, where the first three are major, minor and build.
    ''' </summary>
    Private vals() As String
    ''' <summary>
    ''' Auswahl is closed once this form has loaded, and the Back menu item shows it again.
    ''' </summary>
    Public Sub ce_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Auswahl.Close()
    End Sub
    Public Sub New()
        ' The UI culture is set before InitializeComponent, because that call loads the form's
        ' localized resources for the current UI culture.
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(guilanguage)
        ' This call is requiredby the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub CE_Load_Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CE_Load_Settings.Click
        readfile = False

        ' OpenFileDialog1 keeps its FileName after an OK, so the same dialog supplies both the
        ' textbox text and the path that is read.
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            readfile = True ' the user clicked the OK - button
        End If

        If readfile = True Then
            TXT_Input_Settings_reg.Text = OpenFileDialog1.FileName 'write the path of the reg file into the textbox
            InputRegistry = Nothing ' a file loaded before is replaced, not added to
            readMeUnicode(OpenFileDialog1.FileName) ' read the contents of the reg file
            ' The three replacements together add "Backup" to every ImageUpgrade path. For
            ' example, "[HKEY_LOCAL_MACHINE\ImageUpgrade\Addons\X]" and
            ' "[HKEY_LOCAL_MACHINE\ImageUpgrade\Y]" become "...\ImageUpgradeBackup\Addons\X]" and
            ' "...\ImageUpgradeBackup\Y]". This runs at load time, so the
            ' "[HKEY_LOCAL_MACHINE\ImageUpgrade\Temp]" header that Generate adds later is not
            ' renamed.
            InputRegistry = InputRegistry.Replace("HKEY_LOCAL_MACHINE\ImageUpgrade\Addons", "HKEY_LOCAL_MACHINE\9999ImageUpgrade\Addons\Temp")
            InputRegistry = InputRegistry.Replace("HKEY_LOCAL_MACHINE\ImageUpgrade", "HKEY_LOCAL_MACHINE\ImageUpgradeBackup")
            InputRegistry = InputRegistry.Replace("HKEY_LOCAL_MACHINE\9999ImageUpgrade\Addons\Temp", "HKEY_LOCAL_MACHINE\ImageUpgradeBackup\Addons")
            ' The values are removed only when this driver section header is present, but Replace
            ' removes them wherever they occur in the text. FullDuplex is removed only if Speed
            ' with that exact value is also present. The header itself goes last.
            If InputRegistry.Contains("[HKEY_LOCAL_MACHINE\Drivers\BuiltIn\PCI\Instance\DP838151]") Then
                If InputRegistry.Contains("""Speed""=dword:1") Then
                    If InputRegistry.Contains("""FullDuplex""=dword:2") Then
                        InputRegistry = InputRegistry.Replace("""FullDuplex""=dword:2", "")
                    End If
                    InputRegistry = InputRegistry.Replace("""Speed""=dword:1", "")
                End If
                InputRegistry = InputRegistry.Replace("[HKEY_LOCAL_MACHINE\Drivers\BuiltIn\PCI\Instance\DP838151]", "")
            End If

        End If
    End Sub
    ''' <summary>
    ''' Reads the file as UTF-16 (Encoding.Unicode) and appends every line that does not start with
    ''' ";" to InputRegistry. Nothing here clears InputRegistry; loading a file and the New menu
    ''' item reset it. A missing file leaves it unchanged.
    ''' </summary>
    Private Sub readMeUnicode(ByVal filePath As String)

        ' A missing file is skipped silently, so the caller's following Replace calls operate on
        ' whatever InputRegistry already holds.
        If (System.IO.File.Exists(filePath)) Then
            Dim buffer() As Byte
            Dim encoding As System.Text.Encoding = Nothing
            encoding = System.Text.Encoding.Unicode
            Dim source As System.IO.FileStream = System.IO.File.OpenRead(filePath)
            ' ReDim takes an upper bound, so the buffer ends at the file's length less one.
            ReDim buffer(CInt(source.Length) - 1)
            Dim blob As String
            Dim line As String = ""
            blob = ""
            Dim fs As New System.IO.FileStream(filePath, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
            While fs.Read(buffer, 0, buffer.Length) <> 0
                blob = encoding.GetString(buffer)
                Dim lines() As String
                ' Each line gets a CRLF appended again, so a file that ends in CRLF gains one
                ' extra empty line. For example, "a" CRLF ";c" CRLF "b" becomes "a" CRLF "b" CRLF.
                lines = Split(blob, vbCrLf)

                For i As Integer = 0 To UBound(lines)

                    line = lines(i)

                    ' Mid on an empty line returns an empty string, so blank lines are kept and
                    ' only lines starting with ";" are dropped.
                    If (Mid(line, 1, 1) <> ";") Then
                        InputRegistry = InputRegistry + line + vbCrLf
                    End If

                Next
            End While
            fs.Close()
            fs = Nothing
            line = Nothing
            blob = Nothing
            source = Nothing
            buffer = Nothing
            encoding = Nothing
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' The result is set to Cancel before the whole application exits, not just this form.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        System.Windows.Forms.Application.Exit()
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        ' showsplash is cleared before Auswahl is shown again, and this form then closes.
        showsplash = False
        Auswahl.Show()
        Me.Close()
    End Sub

    Private Sub GenerateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateToolStripMenuItem.Click

        'delete old data and unused data
        AppPath = Application.StartupPath
        ' In VB, comparing a String to Nothing with = is also true for "", so an empty textbox
        ' fails this check.
        If TXT_Input_Settings_reg.Text = Nothing Or TXT_Company_name.Text = Nothing Then
            MessageBox.Show("You have to load a CE Registry File and enter a Company Name")
            Exit Sub
        End If
        ' The company name appears in the Name, HotFix and Customer values, so the limit applies
        ' to all three.
        If TXT_Company_name.Text.Length > 16 Then
            MessageBox.Show("Please limit Company Name to 16 characters or less")
            Exit Sub
        End If
        ' The copies named k and Remove_Config.dll are listed in control.txt and bundled. An
        ' existing target is deleted first because CopyFile without overwrite throws if the target
        ' exists. Both copies are deleted at the end of a run.
        If My.Computer.FileSystem.FileExists(AppPath & "\sref.k") Then
            If My.Computer.FileSystem.FileExists(AppPath & "\k") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\k")
            End If
            My.Computer.FileSystem.CopyFile(AppPath & "\sref.k", AppPath & "\k")
        End If
        If My.Computer.FileSystem.FileExists(AppPath & "\rc.dll") Then
            If My.Computer.FileSystem.FileExists(AppPath & "\Remove_Config.dll") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\Remove_Config.dll")
            End If
            My.Computer.FileSystem.CopyFile(AppPath & "\rc.dll", AppPath & "\Remove_Config.dll")
        End If
        ' A stale config.tmp is removed so that the existence check after bundling only sees
        ' output from this run.
        If My.Computer.FileSystem.FileExists(AppPath & "\config.tmp") Then
            My.Computer.FileSystem.DeleteFile(AppPath & "\config.tmp")
        End If


        ' Cancelling here skips the whole build, but the k and Remove_Config.dll copies stay until
        ' the next Generate.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            filepath = FolderBrowserDialog1.SelectedPath

            'Delete old stuff from previous configuration
            If My.Computer.FileSystem.FileExists(AppPath & "\setting9999.reg") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\setting9999.reg")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\factory9999.reg") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\factory9999.reg")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\bundle32.bat") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\bundle32.bat")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\control.txt") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\control.txt")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\params.ini") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\params.ini")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\config.tmp") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\config.tmp")
            End If


            ' The build number is padded to four digits, so 7 becomes "0007". A longer value makes
            ' builder negative, the loop does not run, and the value is kept as is.
            build = TXT_Addon_Build.Value.ToString
            Dim builder, i, x As Integer
            If build.Length <> 4 Then
                builder = 4 - build.Length
                For i = 1 To builder
                    build = "0" + build
                Next
            End If
            ' buildnumber keeps the bare digits for AddonBuild in params_ini, while build becomes
            ' the registry lines, for example "Build"="0007".
            buildnumber = build
            build = """Build""=""" + build + """"
            addon_name = """Name""=""CONFIG: Custom Configuration, " + TXT_Company_name.Text + " Version 1.0"""
            build += Environment.NewLine + """Uninstall""=""Remove_Config.dll"""
            ' The Files value is added only when factory9999.reg is also written and listed in
            ' control.txt, so all three follow CheckBox8.
            If CheckBox8.Checked Then
                build += Environment.NewLine + """Files""=multi_sz:""factory9999.reg"""
            End If
            plattform = "[HKEY_LOCAL_MACHINE\Platform]"
            plattform += Environment.NewLine + """HotFix""=""Custom Configuration, " + TXT_Company_name.Text + " Version 1.0"""

            addon_config = "[HKEY_LOCAL_MACHINE\SOFTWARE\WYSE\AddOn\CONFIG]"
            ' The layout is the CONFIG key header, then Build, Uninstall, the optional Files, and
            ' Name, then the Platform section with its HotFix value.
            factory_reg = addon_config + Environment.NewLine + build + Environment.NewLine + addon_name + Environment.NewLine + plattform + Environment.NewLine

            ' Each del_ string is a section header under a _DeleteValue_ subkey with a
            ' "_DeleteAll_" value set to an empty string. del_Ptec holds two such sections.
            del_ica = "[HKEY_LOCAL_MACHINE\Software\Microsoft\WBT\Clients\Registration\ICA\Connections\_DeleteValue_]" + Environment.NewLine + """_DeleteAll_""="""""
            del_tec = "[HKEY_LOCAL_MACHINE\Software\Microsoft\WBT\Clients\Registration\PowerTerm\Connections\_DeleteValue_]" + Environment.NewLine + """_DeleteAll_""="""""
            del_rdp = "[HKEY_LOCAL_MACHINE\Software\Microsoft\WBT\Clients\Registration\RDP\Connections\_DeleteValue_]" + Environment.NewLine + """_DeleteAll_""="""""
            del_ie = "[HKEY_LOCAL_MACHINE\Software\Microsoft\WBT\Clients\Registration\IE\Connections\_DeleteValue_]" + Environment.NewLine + """_DeleteAll_""="""""
            del_Ptec = "[HKEY_LOCAL_MACHINE\Software\Microsoft\WBT\Clients\Registration\TEC\Connections\_DeleteValue_]" + Environment.NewLine + """_DeleteAll_""=""""" + Environment.NewLine
            del_Ptec += "[HKEY_LOCAL_MACHINE\Software\PERICOM\TEEMCE\_DeleteValue_]" + Environment.NewLine + """_DeleteAll_""=""""" & ""
            del_sec = "[HKEY_LOCAL_MACHINE\TerminalSecurity\_DeleteValue_]" + Environment.NewLine + """_DeleteAll_""=""""" & ""
            ' CheckBox1 adds all six sections in one fixed order. The individual boxes are skipped
            ' while CheckBox1 is checked, because checking CheckBox1 also checks them and each
            ' section would otherwise be added twice.
            If CheckBox1.Checked = True Then

                factory_reg += Environment.NewLine + del_ica + Environment.NewLine + del_rdp + Environment.NewLine + del_ie + Environment.NewLine + del_tec + Environment.NewLine + del_Ptec + Environment.NewLine + del_sec
            End If
            If CheckBox2.Checked = True And CheckBox1.Checked = False Then

                factory_reg += Environment.NewLine + del_ica
            End If
            If CheckBox3.Checked = True And CheckBox1.Checked = False Then
                factory_reg += Environment.NewLine + del_rdp
            End If
            If CheckBox4.Checked = True And CheckBox1.Checked = False Then
                factory_reg += Environment.NewLine + del_ie
            End If
            If CheckBox5.Checked = True And CheckBox1.Checked = False Then
                factory_reg += Environment.NewLine + del_tec
            End If
            If CheckBox6.Checked = True And CheckBox1.Checked = False Then
                factory_reg += Environment.NewLine + del_Ptec
            End If
            If CheckBox7.Checked = True And CheckBox1.Checked = False Then
                factory_reg += Environment.NewLine + del_sec
            End If

            ' The loaded text is appended verbatim after this header, so anything before its first
            ' own section header belongs to ImageUpgrade\Temp.
            factory_reg += Environment.NewLine + Environment.NewLine + "[HKEY_LOCAL_MACHINE\ImageUpgrade\Temp]" + Environment.NewLine + InputRegistry

            ' The file names listed here are relative, and they resolve in AppPath because the
            ' batch file changes to that folder before running bundle32.exe.
            control_txt = "MAINDEVICE            ;Write the following files to the Media" & Environment.NewLine
            control_txt += "DEVICE 1              ;Device 1" & Environment.NewLine
            control_txt += "COLLECTION 5" & vbTab & "      ;Collection 5" & Environment.NewLine & Environment.NewLine
            control_txt += "k" & Environment.NewLine
            If CheckBox8.Checked Then
                control_txt += "factory9999.reg" & Environment.NewLine
            End If

            control_txt += "setting9999.reg" & Environment.NewLine
            control_txt += "Remove_Config.dll" & Environment.NewLine
            ' FreeFile returns a file number not currently in use by the VB file functions.
            x = FreeFile()
            FileOpen(x, AppPath + "\control.txt", OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(x, control_txt)
            PrintLine(1)
            FileClose(x)

            ' Only Customer and AddonBuild vary between runs, and every other value is fixed. The
            ' text goes to params.tmp, which is copied to params.ini in the chosen folder.
            params_ini = "[Image]" & Environment.NewLine
            params_ini += "Customer=" + TXT_Company_name.Text & Environment.NewLine
            params_ini += "Addon=CONFIG" & Environment.NewLine
            params_ini += "AddonBuild=" + buildnumber & Environment.NewLine
            params_ini += "VersionNum=100" & Environment.NewLine
            params_ini += "BuildVer=415" & Environment.NewLine
            params_ini += "Patch=0" & Environment.NewLine
            params_ini += "OemBuildVer=0" & Environment.NewLine
            params_ini += "ModDate=" & Environment.NewLine
            params_ini += "ImageFileName=Config.bin" & Environment.NewLine
            params_ini += "OEMName=WYSE" & Environment.NewLine
            params_ini += "Option=" & Environment.NewLine
            params_ini += "UserPath=" & Environment.NewLine
            params_ini += "Platform=Addon" & Environment.NewLine
            params_ini += "OS=CE" & Environment.NewLine
            params_ini += "Refresh=Non-FP" & Environment.NewLine
            params_ini += "Language=USA" & Environment.NewLine
            params_ini += "HwFlags=FFFF" & Environment.NewLine
            params_ini += "InCompat=414"
            x = FreeFile()
            FileOpen(x, AppPath + "\params.tmp", OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(x, params_ini)
            PrintLine(1)
            FileClose(x)

            Dim FSO, FSOFile ' fso
            ' CreateTextFile is called with overwrite and Unicode both True, so the registry files
            ' are UTF-16, the same encoding readMeUnicode reads. Both files receive the same
            ' factory_reg text.
            FSO = CreateObject("Scripting.FileSystemObject")
            If CheckBox8.Checked Then
                FSOFile = FSO.CreateTextFile(AppPath + "\factory9999.reg", True, True)
                FSOFile.WriteLine(factory_reg)
                FSOFile.Close()
            End If

            FSOFile = FSO.CreateTextFile(AppPath + "\setting9999.reg", True, True)
            FSOFile.WriteLine(factory_reg)
            FSOFile.Close()

            ' The cd makes control.txt and config.tmp relative to AppPath, and >nul discards
            ' bundle32's console output.
            bundle32_bat = "cd " + AppPath & Environment.NewLine
            bundle32_bat += "bundle32.exe control.txt config.tmp >nul"
            x = FreeFile()
            FileOpen(x, AppPath + "\bundle32.bat", OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(x, bundle32_bat)
            PrintLine(1)
            FileClose(x)


            Dim myProcess As System.Diagnostics.Process

            myProcess = New System.Diagnostics.Process()

            myProcess.StartInfo.FileName = AppPath + "\bundle32.bat"
            myProcess.StartInfo.CreateNoWindow = True
            ' WaitForExit blocks the UI thread until the batch file ends, which is needed because
            ' the next step looks for the config.tmp it produces.
            myProcess.Start()
            myProcess.WaitForExit()
            If My.Computer.FileSystem.FileExists(AppPath & "\config.tmp") Then
                ' AllDialogs shows the shell copy and overwrite dialogs. With DoNothing, a cancel
                ' does not throw, and the temp file is still deleted afterwards. FileIO.FileSystem is
                ' what My.Computer.FileSystem forwards to (Mono's forwards these two to CopyDirectory).
                Microsoft.VisualBasic.FileIO.FileSystem.CopyFile(AppPath & "\config.tmp", filepath & "\config.bin", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                My.Computer.FileSystem.DeleteFile(AppPath & "\config.tmp")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\params.tmp") Then
                ' params.tmp is copied and then removed like config.tmp, and the success message
                ' below is shown whether or not either copy happened.
                Microsoft.VisualBasic.FileIO.FileSystem.CopyFile(AppPath & "\params.tmp", filepath & "\params.ini", Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                My.Computer.FileSystem.DeleteFile(AppPath & "\params.tmp")
            End If

            ' The staged inputs to bundle32 are removed from AppPath once the outputs are in the
            ' chosen folder.
            If My.Computer.FileSystem.FileExists(AppPath & "\setting9999.reg") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\setting9999.reg")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\factory9999.reg") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\factory9999.reg")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\bundle32.bat") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\bundle32.bat")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\control.txt") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\control.txt")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\k") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\k")
            End If
            If My.Computer.FileSystem.FileExists(AppPath & "\Remove_Config.dll") Then
                My.Computer.FileSystem.DeleteFile(AppPath & "\Remove_Config.dll")
            End If
            ' Only en-US and de get a message, so any other guilanguage value finishes silently.
            If guilanguage = "en-US" Then
                MessageBox.Show("The CE Configuration Addon was successfully created in folder " & filepath, "Save")
            End If
            If guilanguage = "de" Then
                MessageBox.Show("Das CE Konfigurations-Addon wurde erfolgreich im Ordner " & filepath & " gespeichert", "Speichern")
            End If
        End If
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' Only the text state and input fields are reset. The checkboxes keep their states, and
        ' the build counter returning to 1 yields "0001" on the next Generate.
        InputRegistry = Nothing
        OutputRegistry = Nothing
        build = ""
        addon_name = ""
        build = ""
        TXT_Input_Settings_reg.Text = ""
        TXT_Company_name.Text = ""
        TXT_Addon_Build.Value = 1
    End Sub

    ''' <summary>
    ''' Checking CheckBox1 disables and checks the six options. Unchecking it re-enables them but
    ''' leaves them checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = False Then
            CheckBox2.Enabled = True
            CheckBox3.Enabled = True
            CheckBox4.Enabled = True
            CheckBox5.Enabled = True
            CheckBox6.Enabled = True
            CheckBox7.Enabled = True

        End If

        If CheckBox1.Checked = True Then
            CheckBox2.Enabled = False
            CheckBox3.Enabled = False
            CheckBox4.Enabled = False
            CheckBox5.Enabled = False
            CheckBox6.Enabled = False
            CheckBox7.Enabled = False
            CheckBox2.Checked = True
            CheckBox3.Checked = True
            CheckBox4.Checked = True
            CheckBox5.Checked = True
            CheckBox6.Checked = True
            CheckBox7.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Unchecking a single option clears CheckBox1, and CheckBox1's own handler then re-enables all
    ''' six. This keeps the rule that CheckBox1 checked means all six are checked.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = False Then
            If CheckBox1.Checked = True Then
                CheckBox1.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the CheckBox2 handler, applied to CheckBox3.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = False Then
            If CheckBox1.Checked = True Then
                CheckBox1.Checked = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same rule, applied to CheckBox4.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = False Then
            If CheckBox1.Checked = True Then
                CheckBox1.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule, applied to CheckBox5.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = False Then
            If CheckBox1.Checked = True Then
                CheckBox1.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule, applied to CheckBox6.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = False Then
            If CheckBox1.Checked = True Then
                CheckBox1.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule, applied to CheckBox7.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = False Then
            If CheckBox1.Checked = True Then
                CheckBox1.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' ShowDialog shows Über modally and blocks until it closes.
    ''' </summary>
    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        Dim Window As New Über
        Dim DR As DialogResult

        DR = Window.ShowDialog()

        If DR = Windows.Forms.DialogResult.OK Then
        End If

        Window = Nothing

    End Sub

    ''' <summary>
    ''' The Feedback window is shown modally in the same way as the About window.
    ''' </summary>
    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click
        Dim Window As New Feedback
        Dim DR As DialogResult

        DR = Window.ShowDialog()

        If DR = Windows.Forms.DialogResult.OK Then
        End If

        Window = Nothing

    End Sub

    ''' <summary>
    ''' CE_Tips is shown modally in the same way.
    ''' </summary>
    Private Sub HowToCreateACEConfigAddonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToCreateACEConfigAddonToolStripMenuItem.Click
        Dim Window As New CE_Tips
        Dim DR As DialogResult

        DR = Window.ShowDialog()

        If DR = Windows.Forms.DialogResult.OK Then
        End If

        Window = Nothing
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        webupdate()
    End Sub
    Private Sub webupdate()
        Dim http_result As String
        ' An empty string is passed, so the request is sent with an empty body.
        http_result = ReadHTMFile("")
        ' Only a reply ending in OK is version data; ReadHTMFile returns an error text otherwise.
        If Not http_result.EndsWith("OK") Then
            MessageBox.Show("No network connection or website unavailable")
            Exit Sub
        End If
        ' A reply holding "|" is split on "|" only, any other on ".".
        vals = http_result.Split(If(http_result.Contains("|"), "|", "."))
        Dim version_now As System.Version = My.Application.Info.Version
        Dim version_new As New System.Version(CInt(vals(0)), CInt(vals(1)), CInt(vals(2)))
        If version_now >= version_new Then
            MessageBox.Show("You already have the latest version")
        Else
            Dim Window As New Update("Please update. Latest version is " & vals(0) & "." & vals(1) & "." & vals(2))

            Dim DR As DialogResult
            DR = Window.ShowDialog()

            If DR = Windows.Forms.DialogResult.OK Then
            End If
        End If
    End Sub

    ''' <summary>
    ''' The third argument False makes the XMLHTTP request synchronous, so the caller waits for the
    ''' full reply. myPass is sent as the request body.
    ''' </summary>
    Function ReadHTMFile(ByVal myPass As String) As String
        Dim lReturnMsg As String = ""
        Try
            Dim lReq As MSXML2.XMLHTTP
            Dim lURL As String
            lReq = New MSXML2.XMLHTTPClass
            lURL = "http://www.updates.example/version.html"
            lReq.open("GET", lURL, False)
            lReq.setRequestHeader("Content-Type", "application/x-www-form-urlencoded; charset=utf-8 ")
            lReq.send(myPass)
            lReturnMsg = lReq.responseText
            lReq = Nothing
        Catch ex As Exception
            ' Any exception is turned into returned text instead of being rethrown, so callers
            ' must inspect the string.
            lReturnMsg = "Unexpected Condition! Please try again." + vbCrLf + ex.ToString
        End Try
        ' Assigning to the function's name sets its return value.
        ReadHTMFile = lReturnMsg
    End Function
End Class
