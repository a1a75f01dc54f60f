' Menu handlers for the main configuration form: exiting, checking a web page for a newer program
' version, showing the modal Feedback, Über and Clear_all dialogs, returning to the Auswahl form,
' generating output into a chosen folder, and starting a new or opening an existing configuration.
' The update check runs from webupdate through ReadHTMFile, then splits the reply into the shared
' vals array and compares it with the running assembly's version. New and Open both go through
' ClearAll, coordinated by the shared opendialog and newconfig flags. Generate copies the chosen
' folder and ComboBox14's text into form-level fields before calling generate.
Imports System.Windows.Forms.Control
Imports MySql.Data.MySqlClient

Partial Public Class Viance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form's result is set to Cancel, then Application.Exit shuts down the whole application
    ''' rather than just this form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.DialogResult = DialogResult.Cancel
        Application.Exit()
    End Sub
    '*******************************Check for updates*********************************************
    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        webupdate()
    End Sub
    ''' <summary>
    ''' The reply is trusted only when it ends in OK; its first three separated parts become the
    ''' remote version, which is compared against the running assembly's version.
    ''' </summary>
    Private Sub webupdate()
        Dim version As String
        Dim updatecheck As Boolean = False
        Dim dummy As String = ""
        ' An empty string is passed because ReadHTMFile sends its argument as the request body.
        version = ReadHTMFile(dummy)
        ' Any reply that does not end in OK is reported as no connection, whatever the text
        ' actually contains.
        If version.EndsWith("OK") Then
            ' A pipe-separated reply such as 1|2|5|OK is split on pipes; otherwise a dotted one
            ' such as 1.2.5.OK is split on dots. vals is not declared here, so the split replaces
            ' a shared array.
            If version.Contains("|") Then
                vals = version.Split("|".ToCharArray)
            Else
                vals = version.Split(".".ToCharArray)
            End If
            ' Rebuilt with dots only for the text shown in the update dialog.
            version = vals(0) + "." + vals(1) + "." + vals(2)
            Dim ver As System.Version = My.Application.Info.Version
            ' Only the first three remote parts are compared, so "1|2|5|OK" gives 1.2.5.
            Dim latest As New System.Version(CInt(vals(0)), CInt(vals(1)), CInt(vals(2)))
            If ver.CompareTo(latest) >= 0 Then
                MessageBox.Show("You already have the latest version")
            Else
                ' The dialog is modal, so webupdate does not return until it is closed.
                Dim u As New Update("Please update. Latest version is " + version)
                Dim result As DialogResult = u.ShowDialog()
                If (result = DialogResult.OK) Then
                End If
            End If
        Else
            MessageBox.Show("No network connection or website unavailable")
        End If
    End Sub
    ''' <summary>
    ''' Fetches the version page through the MSXML COM request object and returns the raw response
    ''' text, or an error message if the request throws.
    ''' </summary>
    Public Function ReadHTMFile(ByVal myPass As String) As String
        Dim retVal As String = ""
        Try
            Dim msXml As New MSXML2.XMLHTTPClass
            Dim sURL As String
            sURL = "http://www.updates.example/version.html"
            ' The third argument False makes the request synchronous, so the calling UI thread
            ' waits here until the server answers or the request fails.
            msXml.open("GET", sURL, False)
            msXml.setRequestHeader("Content-Type", "application/x-www-form-urlencoded; charset=utf-8 ")
            ' myPass travels as the body of the GET request.
            msXml.send(myPass)
            retVal = msXml.responseText
            msXml = Nothing
        Catch e As Exception
            ' Failures are not raised to the caller; they come back as ordinary text, which
            ' webupdate then checks for the trailing OK.
            retVal = "Unexpected Condition! Please try again." & vbCrLf & e.ToString
        End Try
        Return retVal
    End Function
    '*******************************Send feedback
    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click
        ' ShowDialog blocks until the Feedback form closes; its result is not used for anything
        ' afterwards.
        Dim f As New Feedback()
        Dim result As DialogResult = f.ShowDialog()
        If (result = DialogResult.OK) Then
        End If
        f = Nothing
    End Sub
    '*******************************Info about*********************************************
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim f As New Über()
        Dim result As DialogResult = f.ShowDialog()
        If (result = DialogResult.OK) Then
        End If
        f = Nothing
    End Sub
    '*********************************************************************************************************
    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        ' showsplash is cleared before Auswahl is shown, then this form closes itself.
        showsplash = False
        Auswahl.Show()
        Me.Close()
    End Sub
    Private Sub GenerateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateToolStripMenuItem.Click
        ' The folder browser opens at the saved settings path; cancelling leaves filepath
        ' unchanged and skips generation.
        FolderBrowserDialog1.SelectedPath = GlobalVar.settings_path
        If (FolderBrowserDialog1.ShowDialog = DialogResult.OK) Then
            filepath = FolderBrowserDialog1.SelectedPath
            ' generate extends timezone in place, so it is reloaded before every call.
            timezone = ComboBox14.Text
            generate()
        End If
    End Sub
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ClearAll()
    End Sub
    Private Sub Clear_all_Dialog()
        Dim c As New Clear_all()
        Dim result As DialogResult = c.ShowDialog()
        If (result = DialogResult.OK) Then
        End If
        c = Nothing
    End Sub
    ''' <summary>
    ''' Resets every input control and form-level setting, but only when newconfig is True at that
    ''' point; it is set to False again on every exit.
    ''' </summary>
    Private Sub ClearAll()
        ' Open sets opendialog beforehand so that no confirmation dialog appears; New leaves it
        ' False, so the Clear_all dialog is shown.
        If opendialog = False Then
            Clear_all_Dialog()
        End If
        ' The Clear_all dialog's result is not checked here; what decides whether anything is
        ' cleared is newconfig's value once that dialog has closed.
        If newconfig = True Then
            '******************************clear checkboxes
            CheckBox5.Checked = False
            CheckBox6.Checked = False
            CheckBox10.Checked = False
            CheckBox12.Checked = False
            CheckBox15.Checked = False
            CheckBox16.Checked = False
            CheckBox19.Checked = False
            CheckBox22.Checked = False
            CheckBox27.Checked = False
            CheckBox28.Checked = False
            CheckBox29.Checked = False
            CheckBox37.Checked = False
            CheckBox91.Checked = False

            '******************************clear combobox
            ' Text = "" keeps the selected item, and choosing or reading that item again would then
            ' raise no SelectedIndexChanged: the selection is dropped first.
            For Each clearbox As ComboBox In New ComboBox() {ComboBox2, ComboBox4, ComboBox10, ComboBox12, ComboBox13, ComboBox14, ComboBox15, ComboBox16, ComboBox17, ComboBox18, ComboBox24, ComboBox25, ComboBox26, ComboBox27, ComboBox28, ComboBox30, ComboBox31, ComboBox34, ComboBox35, ComboBox36, ComboBox37, ComboBox38, ComboBox39, ComboBox40, ComboBox41, ComboBox42, ComboBox43, ComboBox44, ComboBox45, ComboBox48, ComboBox49, ComboBox50, ComboBox51, ComboBox52, ComboBox53, ComboBox54, ComboBox55, ComboBox153, ComboBox154, ComboBox155}
                clearbox.SelectedIndex = -1
            Next
            ' With the selections already dropped, the text is emptied; the dependent boxes are
            ' also hidden, e.g. ComboBox10 and ComboBox12.
            ComboBox2.Text = ""
            ComboBox4.Text = ""
            ComboBox10.Visible = False
            ComboBox10.Text = ""
            ComboBox12.Text = ""
            ComboBox12.Visible = False
            ComboBox13.Text = ""
            ComboBox14.Text = ""
            ComboBox15.Text = ""
            ComboBox15.Visible = False
            ComboBox16.Text = ""
            ComboBox16.Visible = False
            ComboBox17.Text = ""
            ComboBox17.Visible = False
            ComboBox18.Text = ""
            ComboBox18.Visible = False
            ComboBox24.Text = ""
            ComboBox25.Text = ""
            ComboBox25.Visible = False
            ComboBox26.Text = ""
            ComboBox26.Visible = False
            ComboBox27.Text = ""
            ComboBox27.Visible = False
            ComboBox28.Text = ""
            ComboBox30.Text = ""
            ComboBox31.Text = ""
            ComboBox31.Visible = False
            ComboBox34.Text = ""
            ComboBox35.Text = ""
            ComboBox36.Text = ""
            ComboBox37.Text = ""
            ComboBox38.Text = ""
            ComboBox39.Text = ""
            ComboBox40.Text = ""
            ComboBox40.Visible = False
            ComboBox41.Text = ""
            ComboBox42.Text = ""
            ComboBox43.Text = ""
            ComboBox44.Text = ""
            ComboBox45.Text = ""
            ComboBox45.Visible = False
            ComboBox48.Text = ""
            ComboBox48.Visible = False
            ComboBox49.Text = ""
            ComboBox50.Text = ""
            ComboBox51.Text = ""
            ComboBox52.Text = ""
            ComboBox52.Visible = False
            ComboBox53.Text = ""
            ComboBox53.Visible = False
            ComboBox54.Text = ""
            ComboBox54.Visible = False
            ComboBox55.Text = ""
            ComboBox55.Visible = False
            ComboBox153.Text = ""
            ComboBox154.Text = ""
            ComboBox155.Text = ""
            '******************************clear textboxes
            TextBox1.Text = ""
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox6.Text = ""
            TextBox8.Text = ""
            TextBox9.Text = ""
            TextBox12.Text = ""
            TextBox20.Text = ""
            TextBox23.Text = ""
            TextBox24.Text = ""
            TextBox26.Text = ""
            TextBox27.Text = ""
            TextBox28.Text = ""
            TextBox29.Text = ""
            TextBox31.Text = ""
            TextBox32.Text = ""
            TextBox33.Text = ""
            TextBox34.Text = ""
            TextBox36.Text = ""
            TextBox202.Text = ""
            TextBox203.Text = ""
            TextBox204.Text = ""
            '******************************clear numericupdown
            NumericUpDown1.Value = "0"
            NumericUpDown2.Value = "0"
            NumericUpDown3.Value = "0"
            NumericUpDown4.Value = "0"
            ' The text too: Open sets the boxes' text, and only a change of it reaches the fields.
            NumericUpDown1.Text = "0"
            NumericUpDown2.Text = "0"
            NumericUpDown3.Text = "0"
            NumericUpDown4.Text = "0"
            '******************************clear variables
            filepath = ""
            fileserver = ""
            rootpath = ""
            wdm = ""
            banner = ""
            keyboard = ""
            mousespeed = ""
            mouseswap = ""
            repeatdelay = ""
            repeatrate = ""
            serial = ""
            baud = ""
            parity = ""
            ser_stop = ""
            ser_size = ""
            flow = ""
            audiovolume = ""
            micvol = ""
            CursorHideDelay = ""
            resolution = ""
            timeserver = ""
            timeformat = ""
            timezone = ""
            timezoneregion = ""
            timezonecity = ""
            printermapfile = ""
            printerport = ""
            printername = ""
            printerid = ""
            lpdprintername = ""
            lpdport = ""
            lpdhosts = ""
            lpdqueue = ""
            lpdprinterid = ""
            smbhost = ""
            smbsharename = ""
            smbprintername = ""
            smbprinterid = ""
            smbuser = ""
            smbpassword = ""
            smbdomain = ""
            defaultprinter = ""
            thinprintport = ""
            addtoetc = ""
            jdhost = ""
            jdname = ""
            jdprinterid = ""
            enablegeneral1 = False
            enablegeneral2 = False
            enableprinting = False
            enabledisplay = False
            enabletime = False
            enablenetwork = False
            firstbootdrive = ""
            secondbootdrive = ""
            thirdbootdrive = ""
            n = 0
            displayconf = False
            ComboBox10.Visible = False
            ' These labels are hidden along with the combo boxes they accompany.
            Label14.Visible = False
            Label29.Visible = False
            terminalname = ""
            maxvncd = ""
            ethernetspeed = ""
        End If


        ' The flag is cleared whether or not anything was reset, so the next New again depends on
        ' what the dialog leaves in newconfig.
        newconfig = False
    End Sub
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' Both flags are raised so that ClearAll skips its dialog and always clears. They are
        ' lowered again before viance_read, and clearing comes first so the freshly read values
        ' are not wiped.
        opendialog = True
        newconfig = True
        ClearAll()
        opendialog = False
        newconfig = False
        viance_read()
    End Sub
End Class
