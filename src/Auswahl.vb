' The startup selection window reads language, auto-update, wizard and default-path settings from
' a per-user registry key, fills in any missing values with defaults, and sets the UI culture from
' the stored language before building its controls. It also fills the shared guilanguage and
' settings_path values. When auto-update is not turned off, it starts a background worker that
' fetches a version page and compares it with the running assembly's version. The worker hands a
' localized notice to the completion handler, which shows it in a separate window. The OK button
' writes the checkbox choices back and opens the form picked by the radio buttons, using the
' wizard form where one exists.
Imports MSXML2
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System
Imports System.Threading
Imports System.Globalization

Public Class Auswahl

    ''' <summary>
    ''' orglanguage holds the display name shown in ComboBox1; the constructor derives it from the
    ''' stored culture code and falls back to "English".
    ''' </summary>
    Dim orglanguage As String
    Dim language As String
    Dim autoupdate As String
    ''' <summary>
    ''' strValue is reused: it first holds the Language value, then from the NoAutoUpdate read
    ''' onward it holds the flag that the checkbox logic tests.
    ''' </summary>
    Dim strValue As String
    Dim WizardValue As String
    Dim openpath As String

    Public Sub New()

        MyBase.New()
        ' Reset here; only the RadioButton7 branch of OK_Button_Click sets it back to True.
        xenith_used = False
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim regKey2 As Microsoft.Win32.RegistryKey
        Dim regKey3 As Microsoft.Win32.RegistryKey
        Try
            Me.BringToFront()
            Me.Activate()

            Me.Focus()
            regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
            orglanguage = "English"
            guilanguage = "en-US"
            regKey2 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
            ' regKey and regKey2 open the same key, so both are Nothing when it is absent. The key
            ' is then created with only Language, and the constructor returns early. No
            ' NoAutoUpdate, UseWizard or DefaultPath value is written, settings_path is not set,
            ' no update check runs, and ComboBox1 waits for Auswahl_Load.
            If regKey2 Is Nothing Then
                ' Key doesn't exist; create it.
                If regKey Is Nothing Then
                    regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\\BelteNex\\ConfGen")
                End If
                language = "en-US"
                regKey.SetValue("Language", language)
                regKey.Close()
                guilanguage = language
                ' The culture must be set before InitializeComponent so the localized resources
                ' load in that language.
                System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(guilanguage)
                InitializeComponent()
                Exit Sub
            End If

            ' "DEFAULT-VALUE" marks a missing value. A stored code with no matching Case leaves
            ' orglanguage as "English" while guilanguage keeps that code.
            strValue = regKey2.GetValue("Language", "DEFAULT-VALUE").ToString
            guilanguage = strValue
            regKey2.Close()
            Select Case strValue
                Case "en-US"
                    orglanguage = "English"
                Case "de"
                    orglanguage = "Deutsch"
                Case "fr"
                    orglanguage = "Francais"
                Case "es"
                    orglanguage = "Espanol"
                Case "DEFAULT-VALUE"
                    orglanguage = "English"
                    guilanguage = "en-US"
            End Select
            '"no autoupdate" key
            regKey3 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
            ' From here strValue holds the flag. A missing value is written as "0" and treated as
            ' "0", which triggers the update check below.
            strValue = regKey3.GetValue("NoAutoUpdate", "DEFAULT-VALUE").ToString
            If strValue = "DEFAULT-VALUE" Then
                ' Key doesn't exist; create it.
                regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
                regKey.SetValue("NoAutoUpdate", "0")
                regKey.Close()

                strValue = "0"
            End If
            '"use wizard" key
            WizardValue = regKey3.GetValue("UseWizard", "DEFAULT-VALUE").ToString
            If WizardValue = "DEFAULT-VALUE" Then
                ' Key doesn't exist; create it.
                regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
                regKey.SetValue("UseWizard", "1")
                regKey.Close()

                WizardValue = "1"
            End If
            '"default path" key
            openpath = regKey3.GetValue("DefaultPath", "DEFAULT-VALUE").ToString
            ' A missing DefaultPath is stored as "c:\" so later runs read it back instead of the
            ' sentinel.
            If openpath = "DEFAULT-VALUE" Then
                regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
                regKey.SetValue("DefaultPath", "c:\")
                regKey.Close()
                settings_path = "c:\"
            Else
                settings_path = openpath
            End If
            regKey3.Close()
            System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(guilanguage)
            InitializeComponent()
            ' "1" checks the box and "0" starts the update check. Any other stored text leaves the
            ' box unchecked without a check, and the block below then rewrites the flag as "0".
            If strValue = "1" Then dis_auto_up.Checked = True

            If WizardValue = "1" Then use_wizard.Checked = True

            If strValue = "0" Then
                dis_auto_up.Checked = False
                ' webupdate returns at once; any notice arrives later through RunWorkerCompleted
                ' on this window's thread.
                webupdate()
                regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
                regKey.Close()
            End If
            ' Writes the flag back so the registry always matches the checkbox state.
            If dis_auto_up.Checked Then
                regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
                regKey.SetValue("NoAutoUpdate", "1")
                regKey.Close()
            Else
                regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
                regKey.SetValue("NoAutoUpdate", "0")
                regKey.Close()
            End If

            ComboBox1.Text = orglanguage
            Me.BringToFront()

        Catch ex As Exception
            ' Any exception in the constructor ends up here. If it happens before
            ' InitializeComponent, the form's controls are never created.
            MessageBox.Show("An error occured. Please send details to support@vendor.example. Details: " & ex.Message, ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Saves both checkboxes before opening forms. Each radio button is tested in its own If, and
    ''' this window stays open.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim regKey3 As Microsoft.Win32.RegistryKey
        regKey3 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
        If dis_auto_up.Checked Then
            regKey3.SetValue("NoAutoUpdate", "1")
        Else
            regKey3.SetValue("NoAutoUpdate", "0")
        End If
        If use_wizard.Checked Then
            regKey3.SetValue("UseWizard", "1")
        Else
            regKey3.SetValue("UseWizard", "0")
        End If

        ' The wizard form is used only when use_wizard is checked; otherwise the plain form opens.
        If RadioButton1.Checked Then
            If use_wizard.Checked Then
                My.Forms.WTOS_wizard.Show()
            Else
                My.Forms.WTOS.Show()
            End If

        End If

        If RadioButton2.Checked Then
            If use_wizard.Checked Then
                My.Forms.WLinux_wizard.Show()
            Else
                My.Forms.Linux.Show()
            End If


        End If
        ' RadioButton3 and RadioButton4 have no wizard variant, and their CheckedChanged handlers
        ' clear use_wizard.
        If RadioButton3.Checked Then
            My.Forms.DirCom.Show()
        End If
        If RadioButton4.Checked Then
            My.Forms.CE.Show()
        End If
        If RadioButton5.Checked Then
            If use_wizard.Checked Then
                My.Forms.Suse_wizard.Show()
            Else
                My.Forms.Linuxv7.Show()
            End If
        End If
        If RadioButton6.Checked Then
            If use_wizard.Checked Then
                My.Forms.Viance_wizard.Show()
            Else
                My.Forms.Viance.Show()
            End If
        End If
        ' Opens the same WTOS form as the non-wizard RadioButton1 path, but with the shared
        ' xenith_used flag set first.
        If RadioButton7.Checked Then
            xenith_used = True
            My.Forms.WTOS.Show()
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maps English or German display names to a culture code and stores it. CurrentUICulture is
    ''' not changed, so the built controls keep their language, while the update worker reads the
    ''' new guilanguage. Text matching no Case writes whatever language held before.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        Dim regKey3 As Microsoft.Win32.RegistryKey
        regKey3 = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
        Select Case ComboBox1.Text
            Case "English"
                language = "en-US"
            Case "Englisch"
                language = "en-US"
            Case "German"
                language = "de"
            Case "Deutsch"
                language = "de"
            Case "French"
                language = "fr"
            Case "spanish"
                language = "es"

        End Select
        regKey3.SetValue("Language", language)
        regKey3.Close()
        guilanguage = language
    End Sub

    ''' <summary>
    ''' RunWorkerAsync runs DoWork on a pool thread and raises InvalidOperationException if the
    ''' worker is already busy.
    ''' </summary>
    Private Sub webupdate()
        BackgroundWorker1.RunWorkerAsync(2000)

    End Sub

    ''' <summary>
    ''' The third open argument, False, makes the GET synchronous, so this blocks until the reply
    ''' comes. myPass goes out as the body. Failures are returned as text rather than thrown, so
    ''' callers must inspect the string.
    ''' </summary>
    Public Function ReadHTMFile(ByVal myPass As String) As String
        Dim sReadLine As String = ""
        Try
            Dim strURL As String
            strURL = "http://www.vendor.example/version.html"

            Dim xmlHTTP As New MSXML2.XMLHTTP
            xmlHTTP.open("GET", strURL, False)
            xmlHTTP.setRequestHeader("Content-Type", "application/x-www-form-urlencoded; charset=utf-8 ")
            xmlHTTP.send(myPass)
            sReadLine = xmlHTTP.responseText
            xmlHTTP = Nothing
        Catch ex As Exception
            sReadLine = "Unexpected Condition! Please try again." & vbCrLf & ex.ToString
        End Try
        Return sReadLine

    End Function

    Private Sub Auswahl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hides this window while the splash runs modally, then shows it again.
        If showsplash Then
            Me.Visible = False

            Dim ss As New Configuration_Generator.SplashScreen

            ss.ShowDialog()

            Me.Visible = True

        End If



        ' Set again here because the constructor's missing-key path returns before assigning
        ' ComboBox1.
        ComboBox1.Text = orglanguage

        Me.BringToFront()
        Me.Activate()
        Me.Focus()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID")
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim sResponse As String
        Dim i As Integer
        Dim myPass As String = ""
        Dim sVersion As String
        Dim changes As String = ""
        Dim contains As Boolean = False
        Dim str As String()
        sResponse = ReadHTMFile(myPass)
        If sResponse.EndsWith("OK") Then
            If sResponse.Contains("|") Then
                str = sResponse.Split("|".ToCharArray)
            Else
                str = sResponse.Split(".".ToCharArray)
            End If
            sVersion = str(0) & "." & str(1) & "." & str(2)
            Dim thisversion As System.Version = My.Application.Info.Version
            Dim newversion As New System.Version(CInt(str(0)), CInt(str(1)), CInt(str(2)))

            If thisversion < newversion Then
                If str.GetUpperBound(0) > 3 Then
                    For i = 3 To str.GetUpperBound(0) - 1
                        changes = changes & str(i) & vbCrLf
                    Next
                End If

                ' Only en-US and de show an update notice. The fr and es languages get none. The
                ' notice is shown on the window's own thread when the work is done.
                Select Case guilanguage
                    Case "en-US"
                        e.Result = "Please update. Latest version is " & sVersion & vbCrLf & vbCrLf & "New in this release:" & vbCrLf & changes
                    Case "de"
                        e.Result = "Bitte aktualisieren. Die aktuelle Version ist " & sVersion & vbCrLf & vbCrLf & "Neu in dieser Version:" & vbCrLf & changes
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' The notice stays open beside the splash and the selection window, which go on as they did
    ''' while the worker held it; a modal notice inside the splash's modal loop stops it closing.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Runs on the window's thread. An exception in DoWork, such as a non-numeric version
        ' field, lands in e.Error and shows nothing. Result stays Nothing when no newer version
        ' exists or the language has no notice text.
        If e.Error Is Nothing AndAlso e.Result IsNot Nothing Then
            Dim myUpdateform As New Update(e.Result)
            myUpdateform.Show()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the checkbox into the shared wizard_active flag, including when a radio handler
    ''' clears the box.
    ''' </summary>
    Private Sub use_wizard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles use_wizard.CheckedChanged
        wizard_active = False
        If use_wizard.Checked Then
            wizard_active = True
        End If
    End Sub

    ''' <summary>
    ''' Flipping Checked here raises use_wizard_CheckedChanged, so wizard_active follows the picture
    ''' clicks.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If use_wizard.Checked = False Then
            use_wizard.Checked = True
        Else
            use_wizard.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so this handler and the ones below run
    ''' whenever their button's state flips.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        use_wizard.Enabled = True
        PictureBox1.Enabled = True
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Clearing the box goes through use_wizard_CheckedChanged, which also resets
        ' wizard_active.
        use_wizard.Checked = False
        use_wizard.Enabled = False
        PictureBox1.Enabled = False
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        use_wizard.Enabled = True
        PictureBox1.Enabled = True
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        use_wizard.Checked = False
        use_wizard.Enabled = False
        PictureBox1.Enabled = False
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        use_wizard.Checked = False
        use_wizard.Enabled = False
        PictureBox1.Enabled = False
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        use_wizard.Checked = False
        use_wizard.Enabled = False
        PictureBox1.Enabled = False
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        use_wizard.Checked = False
        use_wizard.Enabled = False
        PictureBox1.Enabled = False
    End Sub
End Class
