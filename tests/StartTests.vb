Imports Microsoft.Win32

''' <summary>The start: registry key and language, the selection window, the update check.</summary>
Public Class StartTests
    Implements IDisposable
    Private Const KeyPath As String = "Software\\BelteNex\\ConfGen"

    ''' <summary>Later starts in other tests run without the update check.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        SetKey("en-US", "1")
    End Sub

    Private Shared Sub SetKey(ByVal language As String, ByVal noAutoUpdate As String)
        Registry.CurrentUser.DeleteSubKeyTree(KeyPath, False)
        If language Is Nothing Then Return
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
            key.SetValue("Language", language)
            key.SetValue("NoAutoUpdate", noAutoUpdate)
            key.SetValue("DefaultPath", System.IO.Path.GetTempPath())
        End Using
    End Sub

    Private Shared Function Stored(ByVal name As String) As Object
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(KeyPath)
            Return key.GetValue(name)
        End Using
    End Function

    <Fact>
    Public Sub FirstStartCreatesTheKeyWithEnglish()
        SetKey(Nothing, Nothing)
        Using start As New Auswahl()
            Assert.Equal("en-US", Stored("Language"))
            Assert.Equal("en-US", guilanguage)
        End Using
    End Sub

    <Fact>
    Public Sub ChosenLanguageComesBackAtTheNextStart()
        SetKey("en-US", "1")
        Using start As New Auswahl()
            start.ComboBox1.Text = "Deutsch"
        End Using
        Assert.Equal("de", Stored("Language"))
        Using start As New Auswahl()
            Assert.Equal("de", guilanguage)
            Assert.Equal("Deutsch", start.ComboBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OkOpensTheChosenEditor()
        SetKey("en-US", "1")
        showsplash = False
        Dim start As Auswahl = My.Forms.Auswahl
        start.Show()
        start.RadioButton3.Checked = True
        start.OK_Button.PerformClick()
        Application.DoEvents()
        Assert.True(My.Forms.DirCom.Visible)
        Assert.False(start.Visible)
        My.Forms.DirCom.Close()
    End Sub

    ''' <summary>
    ''' The update check at start shows Update for a newer version, with its changes, on the
    ''' window's own thread while the splash shows; the selection window opens while it is open.
    ''' </summary>
    <Fact>
    Public Sub UpdateCheckAtStartShowsANewerVersion()
        SetKey("en-US", "0")
        VersionServer.Serve("9|9|9|Fix A|OK")
        showsplash = True
        Using start As New Auswahl()
            start.Show()
            Assert.True(start.Visible)
            Dim notice As Update = Application.OpenForms.OfType(Of Update)().Single()
            Assert.False(notice.InvokeRequired)
            Assert.Contains("9.9.9", notice.RichTextBox1.Text)
            Assert.Contains("Fix A", notice.RichTextBox1.Text)
            notice.Close()
        End Using
        ' Compared part by part, 1.0.0 is newer than this program's 0.9.0.1 too.
        VersionServer.Serve("1|0|0|Fix B|OK")
        showsplash = True
        Using start As New Auswahl()
            start.Show()
            Dim notice As Update = Application.OpenForms.OfType(Of Update)().Single()
            Assert.Contains("1.0.0", notice.RichTextBox1.Text)
            notice.Close()
        End Using
    End Sub

    <Fact>
    Public Sub UpdateCheckAtStartStaysSilentForAnOlderVersion()
        SetKey("en-US", "0")
        VersionServer.Serve("0|1|0|Old|OK")
        Assert.Null(WaitForUpdate(New Auswahl()))
    End Sub

    ''' <summary>Donate hands its address to the desktop's opener (xdg-open, which starts BROWSER).</summary>
    <Fact>
    Public Sub DonateHandsItsAddressToTheOpener()
        SetKey("en-US", "1")
        Dim folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "donate" & Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(folder)
        Dim browser As String = System.IO.Path.Combine(folder, "browser")
        System.IO.File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & folder & "/opened""" & vbLf)
        Process.Start("chmod", "+x """ & browser & """").WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", browser)
        Using start As New Auswahl()
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(start.Label2, {EventArgs.Empty})
        End Using
        Dim opened As String = System.IO.Path.Combine(folder, "opened")
        Dim waited As Stopwatch = Stopwatch.StartNew()
        While Not System.IO.File.Exists(opened) And waited.ElapsedMilliseconds < 10000
            Threading.Thread.Sleep(50)
        End While
        Assert.StartsWith("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=", System.IO.File.ReadAllText(opened))
    End Sub

    ''' <summary>Waits for the Update dialog that the background check opens, and closes it.</summary>
    Private Shared Function WaitForUpdate(ByVal start As Auswahl) As String
        Dim waited As Stopwatch = Stopwatch.StartNew()
        While start.BackgroundWorker1.IsBusy And waited.ElapsedMilliseconds < 10000
            For Each f As Form In Application.OpenForms
                If TypeOf f Is Update Then
                    Dim message As String = CType(f, Update).RichTextBox1.Text
                    f.Invoke(New Action(AddressOf f.Close))
                    Return message
                End If
            Next
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
        Return Nothing
    End Function
End Class
