Imports System.IO

Partial Public Class Viance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The wizard is closed first and the start selection window second, as in the other editors.
    ''' </summary>
    Public Sub Viance_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Viance_wizard.Close()
        Auswahl.Close()
    End Sub

    ''' <summary>
    ''' Each handler copies the control's text into the field that generate writes, on every change.
    ''' Combo handlers keep the item caption, so generate compares the captions themselves.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        fileserver = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        rootpath = TextBox2.Text
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        wdm = TextBox3.Text
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        wdmsecureport = TextBox9.Text
    End Sub

    Private Sub ComboBox153_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox153.SelectedIndexChanged
        firstbootdrive = ComboBox153.Text
    End Sub

    Private Sub ComboBox154_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox154.SelectedIndexChanged
        secondbootdrive = ComboBox154.Text
    End Sub

    Private Sub ComboBox155_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox155.SelectedIndexChanged
        thirdbootdrive = ComboBox155.Text
    End Sub

    '*******************************Keyboard, mouse, serial, audio*********************************
    Private Sub ComboBox28_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox28.SelectedIndexChanged
        keyboard = ComboBox28.Text
    End Sub

    Private Sub ComboBox41_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox41.SelectedIndexChanged
        mousespeed = ComboBox41.Text
    End Sub

    Private Sub ComboBox42_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox42.SelectedIndexChanged
        mouseswap = ComboBox42.Text
    End Sub

    Private Sub ComboBox43_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox43.SelectedIndexChanged
        repeatdelay = ComboBox43.Text
    End Sub

    Private Sub ComboBox44_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox44.SelectedIndexChanged
        repeatrate = ComboBox44.Text
    End Sub

    ''' <summary>
    ''' The numeric boxes hand on their text: a typed number and the Text that viance_read sets
    ''' reach Value only when the box is validated, while Text also follows the arrows.
    ''' </summary>
    Private Sub NumericUpDown3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.TextChanged
        CursorHideDelay = NumericUpDown3.Text
    End Sub

    Private Sub ComboBox34_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox34.SelectedIndexChanged
        serial = ComboBox34.Text
    End Sub

    ''' <summary>
    ''' generate writes a serial option only when every option before it is set, so each later
    ''' serial box fills the empty boxes before it while newconfig is False.
    ''' </summary>
    Private Sub ComboBox35_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox35.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
        End If
        baud = ComboBox35.Text
    End Sub

    Private Sub ComboBox36_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox36.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
            If ComboBox35.Text = "" Then
                ComboBox35.Text = "9600"
            End If
        End If
        parity = ComboBox36.Text
    End Sub

    Private Sub ComboBox37_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox37.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
            If ComboBox35.Text = "" Then
                ComboBox35.Text = "9600"
            End If
            If ComboBox36.Text = "" Then
                ComboBox36.Text = "None"
            End If
        End If
        ser_stop = ComboBox37.Text
    End Sub

    Private Sub ComboBox38_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox38.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
            If ComboBox35.Text = "" Then
                ComboBox35.Text = "9600"
            End If
            If ComboBox36.Text = "" Then
                ComboBox36.Text = "None"
            End If
            If ComboBox37.Text = "" Then
                ComboBox37.Text = "1"
            End If
        End If
        ser_size = ComboBox38.Text
    End Sub

    Private Sub ComboBox39_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox39.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
            If ComboBox35.Text = "" Then
                ComboBox35.Text = "9600"
            End If
            If ComboBox36.Text = "" Then
                ComboBox36.Text = "None"
            End If
            If ComboBox37.Text = "" Then
                ComboBox37.Text = "1"
            End If
            If ComboBox38.Text = "" Then
                ComboBox38.Text = "5"
            End If
        End If
        flow = ComboBox39.Text
    End Sub

    Private Sub NumericUpDown1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.TextChanged
        audiovolume = NumericUpDown1.Text
    End Sub

    Private Sub NumericUpDown4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.TextChanged
        micvol = NumericUpDown4.Text
    End Sub

    Private Sub TextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged
        banner = TextBox33.Text
    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged
        importcert = TextBox34.Text
    End Sub

    Private Sub ComboBox24_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox24.SelectedIndexChanged
        resolution = ComboBox24.Text
    End Sub

    '*******************************Time*********************************************************
    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        timeserver = TextBox24.Text
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        timeformat = ComboBox13.Text
    End Sub

    ''' <summary>
    ''' Shows only the region box of the chosen zone (the zones viance_read knows), and takes the
    ''' region and city from what that box shows, so a region of another zone is not written.
    ''' </summary>
    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        Dim zones() As String = {"Africa", "America", "Antarctica", "Arctic", "Asia", "Atlantic", "Australia", "Brazil", "Canada", "Chile", "Europe", "Indian", "Mexico", "Mideast", "Pacific", "US"}
        Dim regionboxes() As ComboBox = {ComboBox10, ComboBox15, ComboBox12, ComboBox16, ComboBox17, ComboBox18, ComboBox25, ComboBox52, ComboBox45, ComboBox53, ComboBox40, ComboBox31, ComboBox54, ComboBox55, ComboBox27, ComboBox26}
        timezone = ComboBox14.Text
        timezoneregion = ""
        For zonenumber As Integer = 0 To zones.GetUpperBound(0)
            regionboxes(zonenumber).Visible = (zones(zonenumber) = timezone)
            If zones(zonenumber) = timezone Then timezoneregion = regionboxes(zonenumber).Text
        Next
        ShowCityBox()
    End Sub

    Private Sub Region_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged, ComboBox12.SelectedIndexChanged, ComboBox15.SelectedIndexChanged, ComboBox16.SelectedIndexChanged, ComboBox17.SelectedIndexChanged, ComboBox18.SelectedIndexChanged, ComboBox25.SelectedIndexChanged, ComboBox26.SelectedIndexChanged, ComboBox27.SelectedIndexChanged, ComboBox31.SelectedIndexChanged, ComboBox40.SelectedIndexChanged, ComboBox45.SelectedIndexChanged, ComboBox52.SelectedIndexChanged, ComboBox53.SelectedIndexChanged, ComboBox54.SelectedIndexChanged, ComboBox55.SelectedIndexChanged
        timezoneregion = CType(sender, ComboBox).Text
        ShowCityBox()
    End Sub

    ''' <summary>
    ''' The America regions Argentina, Indiana, Kentucky and North_Dakota have cities of their own:
    ''' their city box is shown with the City label, and its text is the city that generate writes.
    ''' </summary>
    Private Sub ShowCityBox()
        Dim cityregions() As String = {"Argentina", "Indiana", "Kentucky", "North_Dakota"}
        Dim cityboxes() As ComboBox = {ComboBox48, ComboBox49, ComboBox50, ComboBox51}
        timezonecity = ""
        Label29.Visible = False
        For citynumber As Integer = 0 To cityregions.GetUpperBound(0)
            cityboxes(citynumber).Visible = (ComboBox14.Text = "America" And timezoneregion = cityregions(citynumber))
            If ComboBox14.Text = "America" And timezoneregion = cityregions(citynumber) Then
                Label29.Visible = True
                timezonecity = cityboxes(citynumber).Text
            End If
        Next
    End Sub

    Private Sub City_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox48.SelectedIndexChanged, ComboBox49.SelectedIndexChanged, ComboBox50.SelectedIndexChanged, ComboBox51.SelectedIndexChanged
        timezonecity = CType(sender, ComboBox).Text
    End Sub

    '*******************************Network, passwords, VNC****************************************
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ethernetspeed = ComboBox2.Text
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        terminalname = TextBox20.Text
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        addtoetc = TextBox8.Text
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        changeadmin = TextBox6.Text
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        changeguest = TextBox12.Text
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        changeroot = TextBox26.Text
    End Sub

    Private Sub NumericUpDown2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.TextChanged
        maxvncd = NumericUpDown2.Text
    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        vncpwd = TextBox36.Text
    End Sub

    '*******************************Printers*****************************************************
    Private Sub ComboBox30_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox30.SelectedIndexChanged
        printerport = ComboBox30.Text
    End Sub

    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged
        printername = TextBox32.Text
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        printerid = TextBox31.Text
    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        lpdprintername = TextBox23.Text
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        lpdhosts = TextBox27.Text
    End Sub

    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        lpdqueue = TextBox28.Text
    End Sub

    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        lpdprinterid = TextBox29.Text
    End Sub

    Private Sub TextBox204_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox204.TextChanged
        jdhost = TextBox204.Text
    End Sub

    Private Sub TextBox203_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox203.TextChanged
        jdname = TextBox203.Text
    End Sub

    Private Sub TextBox202_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox202.TextChanged
        jdprinterid = TextBox202.Text
    End Sub

    '*******************************Settings and display items**********************************
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SettingsToolStripMenuItem.Click
        ' SettingsPath runs first so that the dialog's choice is already in settings_path when the
        ' open-file dialog's start folder is set.
        SettingsPath()
        OpenFileDialog1.InitialDirectory = settings_path
    End Sub
    Private Sub SettingsPath()
        Dim SettingsForm As New Settings

        Dim res As DialogResult = SettingsForm.ShowDialog()

        If (res = DialogResult.OK) Then
        End If

        SettingsForm = Nothing
    End Sub

    Private Sub DisplayLoadedFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayLoadedFileToolStripMenuItem.Click
        If readfile = True Then
            Dim sr As New System.IO.StreamReader(OpenFileDialog1.FileName)
            Dim content As String
            content = sr.ReadToEnd
            sr.Close()
            Dim Ergebnis As DialogResult
            Dim displayread As New Display_opened_file(content)

            Ergebnis = displayread.ShowDialog
            If (Ergebnis = DialogResult.OK) Then

                ' There was no result to evaluate
            End If

        Else
            ' Only "en-US" and "de" get a message; any other language value shows nothing.
            If GlobalVar.guilanguage = "en-US" Then
                MessageBox.Show("No file has been opened")
            End If
            If GlobalVar.guilanguage = "de" Then
                MessageBox.Show("Es wurde keine Datei geöffnet")
            End If
        End If
    End Sub

    Private Sub DisplayGeneratedFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayGeneratedFileToolStripMenuItem.Click
        ' With displayconf set, generate leaves the file in the temp folder (ausgabe), which is
        ' shown here. Both flags are cleared afterwards.
        displayconf = True
        GlobalVar.displaywlx = True

        ' generate extends timezone in place, so it is reloaded before every call.
        timezone = ComboBox14.Text
        generate()
        Dim sr As New StreamReader(ausgabe)

        Dim content As String
        content = sr.ReadToEnd
        sr.Close()

        Dim Ergebnis As DialogResult
        Dim displaygen As New Display_configured_file(content)

        Ergebnis = displaygen.ShowDialog
        If (Ergebnis = DialogResult.OK) Then

            ' There was no result to evaluate
        End If

        displayconf = False
        GlobalVar.displaywlx = False
    End Sub
End Class
