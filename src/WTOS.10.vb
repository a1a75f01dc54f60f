Imports Microsoft.Win32
Imports MySql.Data.MySqlClient ''Imported to use the MySQL Database
Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the running build against a version number fetched through ReadHTMFile, then tells
    ''' the user in the GUI language whether an update is needed. Any reply that does not end with
    ''' "OK" is reported as a missing connection. This includes the error text that ReadHTMFile
    ''' returns when its request throws, unless that text happens to end that way.
    ''' </summary>
    Private Sub webupdate()
        Dim valuer As String
        Dim testval As String
        Dim logging As Boolean = False
        Dim url As String = ""
        Dim lastinstal As System.Version
        Dim lastserver As System.Version
        Dim strlastserver As String

        ' url is empty here, so ReadHTMFile sends an empty request body. The address it contacts
        ' is fixed inside ReadHTMFile, not taken from this argument.
        valuer = ReadHTMFile(url)
        testval = valuer


        ' Only a reply ending in "OK" is parsed. Anything else, including empty text, goes to the
        ' no-connection message in the Else branch.
        If testval.EndsWith("OK") Then

            ' The version parts may be separated by "|" or by ".". For example, "2.1.3|OK" splits
            ' into "2", "1", "3", "OK", and "2.1.3.OK" gives the same four parts. The result goes
            ' into the class-level vals field, not a local variable.
            If testval.Contains("|") Then
                vals = testval.Split("|".ToCharArray)
            Else
                vals = testval.Split(".".ToCharArray)
            End If

            ' Fewer than three parts makes these index reads throw, and a non-numeric part makes
            ' CInt throw below. Neither case is caught in this method, so the exception leaves
            ' webupdate.
            strlastserver = vals(0) & "." & vals(1) & "." & vals(2)
            lastinstal = My.Application.Info.Version
            lastserver = New System.Version(CInt(vals(0)), CInt(vals(1)), CInt(vals(2)))

            If lastinstal >= lastserver Then
                ' Messages exist only for "en-US" and "de". With any other guilanguage value,
                ' neither branch runs and the user sees nothing.
                Select Case guilanguage
                    Case "en-US"
                        MessageBox.Show("You already have the latest version")
                    Case "de"
                        MessageBox.Show("Sie haben bereits die aktuelle Version")
                End Select
            Else
                Select Case guilanguage
                    Case "en-US"
                        ' The Update form gets the prompt text, including the server version, and
                        ' is shown modally. webupdate resumes only after the form is closed.
                        Dim Updater = New Update("Please update. Latest version is " & strlastserver)
                        Dim result As DialogResult = Updater.ShowDialog()
                        If (result = DialogResult.OK) Then

                        End If
                    Case "de"
                        Dim Updater = New Update("Bitte aktualisieren. Die aktuelle Version ist " & strlastserver)
                        Dim result As DialogResult = Updater.ShowDialog()
                        If (result = DialogResult.OK) Then

                        End If
                End Select
            End If

        Else
            Select Case guilanguage
                Case "en-US"
                    MessageBox.Show("No network connection or website unavailable")
                Case "de"
                    MessageBox.Show("Keine Netzwerkverbindung möglich oder Webseite nicht verfügbar")
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Sends a synchronous HTTP GET through the MSXML2 COM object to a fixed address and returns
    ''' the response body as text. myPass is sent as the request body, not used as the address. The
    ''' function name is assigned as the return value: first an empty string, then the body, or, on
    ''' any exception, a message beginning "Unexpected Condition!" followed by the exception
    ''' details. Callers therefore always receive text and must inspect its content to tell success
    ''' from failure.
    ''' </summary>
    Public Function ReadHTMFile(ByVal myPass As String) As String
        ReadHTMFile = ""
        Try
            Dim objHTTPr As MSXML2.XMLHTTP
            objHTTPr = New MSXML2.XMLHTTPClass()
            Dim URL As String = "http://www.updates.example/version.html"
            ' The third argument False makes the request blocking, so send returns only when the
            ' whole reply has arrived, and the UI thread waits during it.
            objHTTPr.open("GET", URL, False)
            objHTTPr.setRequestHeader("Content-Type", "application/x-www-form-urlencoded; charset=utf-8 ")
            objHTTPr.send(myPass)
            ReadHTMFile = objHTTPr.responseText
            objHTTPr = Nothing
        Catch Excep As Exception
            ReadHTMFile = "Unexpected Condition! Please try again." + Chr(13) + Chr(10) + Excep.ToString
        End Try
    End Function

    ''' <summary>
    ''' Copies the text into serdenserver on every keystroke, so the field always matches what the
    ''' box currently shows.
    ''' </summary>
    Private Sub TextBox96_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox96.TextChanged
        ''Global Settings (Tab 10)
        ''Server GUI 
        ''TextBox96 (For Serden server)
        serdenserver = TextBox96.Text
    End Sub

    ''' <summary>
    ''' Besides storing the choice, sets generalsessionsettings to True. This handler never resets
    ''' it to False.
    ''' </summary>
    Private Sub ComboBox69_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox69.SelectedIndexChanged
        Gen_Disable_Sound = ComboBox69.Text
        generalsessionsettings = True
    End Sub

    Private Sub TextBox101_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox101.TextChanged
        ' rebootime receives the raw text with no numeric check, so partial or non-numeric input
        ' is stored as typed.
        rebootime = TextBox101.Text
    End Sub

    ''' <summary>
    ''' Reveals the contents of TextBox87 in a message box. Like the other password labels below, it
    ''' shows text only for "en-US" or "de".
    ''' </summary>
    Private Sub Label274_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label274.Click ''Display ADSS Change-Administration password
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox87.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox87.Text)
        End Select
    End Sub


    ''' <summary>
    ''' Same reveal pattern, reading TextBox89.
    ''' </summary>
    Private Sub Label276_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label276.Click ''Display PNA1 password
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox89.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox89.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Same reveal pattern, reading TextBox92.
    ''' </summary>
    Private Sub Label279_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label279.Click ''Display PNA1 Service password
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox92.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox92.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Same reveal pattern, reading TextBox94.
    ''' </summary>
    Private Sub Label282_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label282.Click ''Display PNA2  password
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox94.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox94.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Same reveal pattern, reading TextBox95.
    ''' </summary>
    Private Sub Label283_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label283.Click ''Display PNA2 Service password
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox95.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox95.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Same reveal pattern, reading TextBox68.
    ''' </summary>
    Private Sub Label285_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label285.Click ''Display PNA3 Service password
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox68.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox68.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Any change here switches ComboBox47 from "No" or empty to "Yes", except while newconfig is
    ''' True. For example, with ComboBox47 at "No" and newconfig False, it becomes "Yes" before
    ''' ScRemovalBehav is stored. The handlers for TextBox115, CheckBox101, TextBox100 and
    ''' ComboBox87 apply the same rule.
    ''' </summary>
    Private Sub ComboBox73_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox73.SelectedIndexChanged
        If ComboBox47.Text = "No" Or ComboBox47.Text = "" Then
            If newconfig = False Then ComboBox47.Text = "Yes"
        End If
        ScRemovalBehav = ComboBox73.Text
    End Sub

    ''' <summary>
    ''' Applies the ComboBox47 rule, then stores the typed name in defaultini.
    ''' </summary>
    Private Sub TextBox115_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox115.TextChanged
        If ComboBox47.Text = "No" Or ComboBox47.Text = "" Then
            If newconfig = False Then ComboBox47.Text = "Yes"
        End If
        defaultini = TextBox115.Text
    End Sub

    ''' <summary>
    ''' Only applies the ComboBox47 rule. The checkbox state itself is not copied into any field
    ''' here.
    ''' </summary>
    Private Sub CheckBox101_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox101.CheckedChanged
        If ComboBox47.Text = "No" Or ComboBox47.Text = "" Then
            If newconfig = False Then ComboBox47.Text = "Yes"
        End If
    End Sub

    Private Sub ComboBox74_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox74.SelectedIndexChanged
        SelectSrvListTyp = ComboBox74.Text
    End Sub

    ''' <summary>
    ''' Defaults the list type to "PNA" when nothing is chosen, then applies the ComboBox47 rule
    ''' before storing the list text. Setting ComboBox74's text here can in turn update
    ''' SelectSrvListTyp through its own handler.
    ''' </summary>
    Private Sub TextBox100_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox100.TextChanged
        If ComboBox74.Text = "" Then ComboBox74.Text = "PNA"
        If ComboBox47.Text = "No" Or ComboBox47.Text = "" Then
            If newconfig = False Then ComboBox47.Text = "Yes"
        End If
        SelectSrvList = TextBox100.Text
    End Sub

    Private Sub TextBox98_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox98.TextChanged
        termname = TextBox98.Text
    End Sub

    ''' <summary>
    ''' Once a platform is chosen, empty filename boxes receive prompt texts. Those assignments fire
    ''' the TextBox102 and TextBox103 handlers, so FwFilename and BiosFilename hold the prompt texts
    ''' until the user types over them. Clearing the platform leaves the boxes as they are.
    ''' </summary>
    Private Sub ComboBox70_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox70.SelectedIndexChanged
        PlatformConf = ComboBox70.Text
        If TextBox102.Text = "" And ComboBox70.Text <> "" Then
            TextBox102.Text = "Enter firmware filename here"
        End If
        If TextBox103.Text = "" And ComboBox70.Text <> "" Then
            TextBox103.Text = "Enter BIOS filename here"
        End If
    End Sub

    Private Sub TextBox102_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox102.TextChanged
        FwFilename = TextBox102.Text
    End Sub

    Private Sub TextBox103_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox103.TextChanged
        BiosFilename = TextBox103.Text
    End Sub

    Private Sub ComboBox77_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox77.SelectedIndexChanged
        savesyslog = ComboBox77.Text
    End Sub

    ''' <summary>
    ''' Checking this box fills an empty ComboBox77 with "ftp". Unchecking it, or checking it when a
    ''' protocol is already chosen, changes nothing. CheckBox117 to CheckBox119 behave the same way.
    ''' </summary>
    Private Sub CheckBox116_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox116.CheckedChanged
        If CheckBox116.Checked = True AndAlso ComboBox77.Text = "" Then ComboBox77.Text = "ftp"
    End Sub

    ''' <summary>
    ''' Same "ftp" default as CheckBox116.
    ''' </summary>
    Private Sub CheckBox117_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox117.CheckedChanged
        If CheckBox117.Checked = True AndAlso ComboBox77.Text = "" Then ComboBox77.Text = "ftp"
    End Sub

    ''' <summary>
    ''' Same "ftp" default as CheckBox116.
    ''' </summary>
    Private Sub CheckBox118_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox118.CheckedChanged
        If CheckBox118.Checked = True AndAlso ComboBox77.Text = "" Then ComboBox77.Text = "ftp"
    End Sub

    ''' <summary>
    ''' Same "ftp" default as CheckBox116.
    ''' </summary>
    Private Sub CheckBox119_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox119.CheckedChanged
        If CheckBox119.Checked = True AndAlso ComboBox77.Text = "" Then ComboBox77.Text = "ftp"
    End Sub

    Private Sub CheckBox113_CheckedChanged(sender As System.Object, e As System.EventArgs) 'Checkreconnect
        If CheckBox114.Checked = True Then
            CheckBox114.Checked = False
        End If
    End Sub

    Private Sub CheckBox114_CheckedChanged(sender As System.Object, e As System.EventArgs) 'Checkreconnect
        If CheckBox113.Checked = True Then
            CheckBox113.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Stores the auto-connect list and, if TextBox10 is still empty, fills it with "VDIBroker".
    ''' </summary>
    Private Sub TextBox105_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox105.TextChanged
        vdiautoconnectlist = TextBox105.Text
        If TextBox10.Text = "" Then TextBox10.Text = "VDIBroker"
    End Sub

    ''' <summary>
    ''' Reveals TextBox19 in the current GUI language.
    ''' </summary>
    Private Sub Label313_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label313.Click
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox19.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox19.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Reveals TextBox18 in the current GUI language.
    ''' </summary>
    Private Sub Label314_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label314.Click
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox18.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox18.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Reveals TextBox17 in the current GUI language.
    ''' </summary>
    Private Sub Label315_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label315.Click
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox17.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox17.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Reveals TextBox16 in the current GUI language.
    ''' </summary>
    Private Sub Label316_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label316.Click
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox16.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox16.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Opens the Settings dialog first and reads settings_path only after it closes.
    ''' OpenFileDialog1 therefore starts in whatever path settings_path holds once the dialog is
    ''' dismissed.
    ''' </summary>
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        SettingsPath()
        OpenFileDialog1.InitialDirectory = settings_path
    End Sub

    ''' <summary>
    ''' Shows the Settings form modally and blocks until it closes. The dialog result does not
    ''' change what happens afterwards.
    ''' </summary>
    Private Sub SettingsPath()
        Dim Settingpath = New Settings()
        Dim result As DialogResult = Settingpath.ShowDialog()

        If (result = DialogResult.OK) Then

        End If
        Settingpath = Nothing

    End Sub

    ''' <summary>
    ''' Reveals TextBox106 in the current GUI language.
    ''' </summary>
    Private Sub Label319_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label319.Click
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox106.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox106.Text)
        End Select
    End Sub

    ''' <summary>
    ''' #Display Settings Textbox107 (SerialCom)
    ''' </summary>
    Private Sub TextBox107_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox107.TextChanged
        SerialCom = TextBox107.Text
    End Sub


    ''' <summary>
    ''' #Display  Settings-Timelimit for XenApp/Desktop mode 
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        xen_sysmode_delay = NumericUpDown7.Value
    End Sub
    '#######################################################################

    ''' <summary>
    ''' #Display Settings-Gray-Color Button1  
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the shared color picker and accepts only grays, where R, G and B are equal. The
        ' accepted value is written as three decimal numbers separated by spaces. For example,
        ' 128,128,128 becomes "128 128 128" in TextBox111, while 130,128,128 is refused with a
        ' message and the box keeps its old text. Cancelling the dialog changes nothing.
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim currentcolor As Color = ColorDialog1.Color

            Dim colorstring As String = String.Format("{0} {1} {2}", currentcolor.R, currentcolor.G, currentcolor.B)

            If (currentcolor.R = currentcolor.G And currentcolor.R = currentcolor.B And currentcolor.G = currentcolor.B) Then ''check for color gray
                ' Writing the box fires TextBox111_TextChanged, which defaults the system mode and
                ' copies the string into lightgray.
                TextBox111.Text = colorstring
            Else
                Select Case guilanguage
                    Case "en-US"
                        MessageBox.Show("You have selected a Non-Gray color. Please select only grayscale colors!")
                    Case "de"
                        MessageBox.Show("Sie haben eine Farbe gewählt. Bitte wählen Sie nur Grautöne aus!")
                End Select
            End If

        End If
        '*************************************************************************************************
    End Sub

    ''' <summary>
    ''' #Display Settings-Gray-Color Button4  
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Same gray-only picker as Button1_Click_1, but the accepted "R G B" string lands in
        ' TextBox110 and, through its handler, in midgray.
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim currentcolor As Color = ColorDialog1.Color

            Dim colorstring As String = String.Format("{0} {1} {2}", currentcolor.R, currentcolor.G, currentcolor.B)

            If (currentcolor.R = currentcolor.G And currentcolor.R = currentcolor.B And currentcolor.G = currentcolor.B) Then ''check for color gray
                TextBox110.Text = colorstring
            Else
                Select Case guilanguage
                    Case "en-US"
                        MessageBox.Show("You have selected a Non-Gray color. Please select only grayscale colors!")
                    Case "de"
                        MessageBox.Show("Sie haben eine Farbe gewählt. Bitte wählen Sie nur Grautöne aus!")
                End Select
            End If

        End If
        '**************************************************************************************************
    End Sub

    ''' <summary>
    ''' #Display Settings-Gray-Color Button6  
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Same gray-only picker, writing TextBox112 and, through its handler, darkgray.
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim currentcolor As Color = ColorDialog1.Color

            Dim colorstring As String = String.Format("{0} {1} {2}", currentcolor.R, currentcolor.G, currentcolor.B)

            If (currentcolor.R = currentcolor.G And currentcolor.R = currentcolor.B And currentcolor.G = currentcolor.B) Then ''check for color gray
                TextBox112.Text = colorstring
            Else
                Select Case guilanguage
                    Case "en-US"
                        MessageBox.Show("You have selected a Non-Gray color. Please select only grayscale colors!")
                    Case "de"
                        MessageBox.Show("Sie haben eine Farbe gewählt. Bitte wählen Sie nur Grautöne aus!")
                End Select
            End If

        End If
        '***************************************************************************************************
    End Sub

    ''' <summary>
    ''' #Display Settings-System Mode 
    ''' </summary>
    Private Sub ComboBox83_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox83.SelectedIndexChanged
        SysMode = ComboBox83.Text
    End Sub


    ''' <summary>
    ''' Any change to this checkbox's state gives an empty ComboBox83 the value "Classic".
    ''' CheckBox135, CheckBox134, CheckBox133, CheckBox132 and CheckBox128 do the same, as do the
    ''' gray textboxes and NumericUpDown7.
    ''' </summary>
    Private Sub CheckBox136_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox136.CheckStateChanged
        If ComboBox83.Text = "" Then ComboBox83.Text = "Classic"
    End Sub

    ''' <summary>
    ''' Same "Classic" default as CheckBox136.
    ''' </summary>
    Private Sub CheckBox135_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox135.CheckStateChanged
        If ComboBox83.Text = "" Then ComboBox83.Text = "Classic"
    End Sub

    ''' <summary>
    ''' Same "Classic" default as CheckBox136.
    ''' </summary>
    Private Sub CheckBox134_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox134.CheckStateChanged
        If ComboBox83.Text = "" Then ComboBox83.Text = "Classic"
    End Sub

    ''' <summary>
    ''' Same "Classic" default as CheckBox136.
    ''' </summary>
    Private Sub CheckBox133_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox133.CheckStateChanged
        If ComboBox83.Text = "" Then ComboBox83.Text = "Classic"
    End Sub

    ''' <summary>
    ''' Same "Classic" default as CheckBox136.
    ''' </summary>
    Private Sub CheckBox132_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox132.CheckStateChanged
        If ComboBox83.Text = "" Then ComboBox83.Text = "Classic"
    End Sub

    ''' <summary>
    ''' Same "Classic" default as CheckBox136.
    ''' </summary>
    Private Sub CheckBox128_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox128.CheckStateChanged
        If ComboBox83.Text = "" Then ComboBox83.Text = "Classic"
    End Sub


    ''' <summary>
    ''' #Display Settings-Gray-Color Textbox111  
    ''' </summary>
    Private Sub TextBox111_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox111.TextChanged
        ' Defaults the system mode, then stores the text in lightgray. Typed text is stored
        ' without the grayscale check that Button1_Click_1 applies.
        If ComboBox83.Text = "" Then ComboBox83.Text = "Classic"
        lightgray = TextBox111.Text
    End Sub


    '###################################################################################################
    ''' <summary>
    ''' #Display Settings-Gray-Color Textbox110  
    ''' </summary>
    Private Sub TextBox110_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox110.TextChanged
        ' Defaults the system mode, then stores the text in midgray. Typed text skips the
        ' grayscale check.
        If ComboBox83.Text = "" Then ComboBox83.Text = "Classic"
        midgray = TextBox110.Text
    End Sub

    ''' <summary>
    ''' #Display Settings-Gray-Color Textbox112
    ''' </summary>
    Private Sub TextBox112_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox112.TextChanged
        ' Defaults the system mode, then stores the text in darkgray. Typed text skips the
        ' grayscale check.
        If ComboBox83.Text = "" Then ComboBox83.Text = "Classic"
        darkgray = TextBox112.Text
    End Sub


    ''' <summary>
    ''' #Display Settings-Timelimit 
    ''' </summary>
    Private Sub NumericUpDown7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown7.ValueChanged
        ' Defaults the system mode, then stores the control's current value in xen_sysmode_delay.
        If ComboBox83.Text = "" Then ComboBox83.Text = "Classic"
        xen_sysmode_delay = NumericUpDown7.Value
    End Sub

    ''' <summary>
    ''' Stores the quality choice and sets pndesktopmodeset to True, which this handler never
    ''' clears.
    ''' </summary>
    Private Sub ComboBox85_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox85.SelectedIndexChanged
        audioqualitymode = ComboBox85.Text
        pndesktopmodeset = True
    End Sub

    ''' <summary>
    ''' Stores the start port only when the text is numeric and between 1 and 65535, and then also
    ''' sets generalsessionsettings. For example, "3000" is stored, "0" or "70000" shows the range
    ''' message, and "abc" shows the plain range message. In each rejected case VdaPortRangeStart
    ''' keeps its previous value.
    ''' </summary>
    Private Sub TextBox113_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox113.TextChanged

        If IsNumeric(TextBox113.Text) Then
            If CInt(TextBox113.Text) > 0 And CInt(TextBox113.Text) <= 65535 Then
                VdaPortRangeStart = TextBox113.Text
                generalsessionsettings = True
            Else
                If TextBox113.Text <> "" Then MessageBox.Show("Please enter a value between 1 and 65535 and lower than the VDA End Port")
            End If
        Else
            ' Emptying the box is silent: an empty string fails IsNumeric and this message is
            ' suppressed for empty text.
            If TextBox113.Text <> "" Then MessageBox.Show("Please enter a value between 1 and 65535")
        End If

    End Sub

    Private Sub TextBox114_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox114.TextChanged
        ' An empty start port is filled with "1" first. That assignment fires
        ' TextBox113_TextChanged, which stores VdaPortRangeStart as "1" before the end port is
        ' checked.
        If TextBox113.Text = "" Then TextBox113.Text = "1"

        ' Applies the same 1 to 65535 numeric rule as the start port. For example, "4000" is
        ' stored in VdaPortRangeEnd and sets generalsessionsettings, while out-of-range or
        ' non-numeric text shows a message and stores nothing.
        If IsNumeric(TextBox114.Text) Then
            If CInt(TextBox114.Text) > 0 And CInt(TextBox114.Text) <= 65535 Then
                VdaPortRangeEnd = TextBox114.Text
                generalsessionsettings = True
            Else
                If TextBox114.Text <> "" Then MessageBox.Show("Please enter a value between 1 and 65535 and higher than the VDA Start Port")
            End If

        Else
            If TextBox114.Text <> "" Then MessageBox.Show("Please enter a value between 1 and 65535")

        End If

    End Sub

    '#################################################################################################
    ''' <summary>
    ''' #Gateway VPN 
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' Any change to the keep-alive value also sets ethernetenable to True, which this handler
        ' never clears.
        ethernetenable = True
        keepalive = NumericUpDown2.Value
    End Sub

    ''#######################################################
    Private Sub CheckBox138_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox138.CheckedChanged
        ' Toggling this box in either direction sets ethernetenable to True.
        ethernetenable = True
    End Sub

    Private Sub ComboBox86_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox86.SelectedIndexChanged
        GUI_locale = ComboBox86.Text
    End Sub


    Private Sub TextBox120_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox120.TextChanged
        localelist = TextBox120.Text
    End Sub


    Private Sub ComboBox153_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox153.SelectedIndexChanged
        ' Rejects a first boot drive equal to the second or third. The SelectedIndex >= 0 test
        ' keeps the reset below from triggering the message again, since an empty text could match
        ' an empty drive slot. For example, with the second drive set to "USB", choosing "USB"
        ' here shows the message and leaves the first drive empty.
        If (ComboBox153.Text = secondbootdrive Or ComboBox153.Text = thirdbootdrive) And ComboBox153.SelectedIndex >= 0 Then

            If guilanguage = "en-US" Then
                MessageBox.Show("All three drives have to be different")
            End If
            If guilanguage = "de" Then
                MessageBox.Show("Alle drei Laufwerke müssen unterschiedlich sein")
            End If
            ' Clearing the text and index re-raises this handler with index -1. That pass stores
            ' "", and the outer call then stores "" too, so firstbootdrive ends up empty.
            ComboBox153.Text = ""
            ComboBox153.SelectedIndex = -1

        End If

        firstbootdrive = ComboBox153.Text
    End Sub

    Private Sub ComboBox154_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox154.SelectedIndexChanged
        ' Same duplicate check for the second drive, against the first and third, with the same
        ' reset and guard.
        If (ComboBox154.Text = firstbootdrive Or ComboBox154.Text = thirdbootdrive) And ComboBox154.SelectedIndex >= 0 Then

            If guilanguage = "en-US" Then
                MessageBox.Show("All three drives have to be different")
            End If
            If guilanguage = "de" Then
                MessageBox.Show("Alle drei Laufwerke müssen unterschiedlich sein")
            End If
            ComboBox154.Text = ""
            ComboBox154.SelectedIndex = -1

        End If

        secondbootdrive = ComboBox154.Text
    End Sub

    Private Sub ComboBox155_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox155.SelectedIndexChanged
        ' Same duplicate check for the third drive, against the first and second.
        If (ComboBox155.Text = firstbootdrive Or ComboBox155.Text = secondbootdrive) And ComboBox155.SelectedIndex >= 0 Then

            If guilanguage = "en-US" Then
                MessageBox.Show("All three drives have to be different")
            End If
            If guilanguage = "de" Then
                MessageBox.Show("Alle drei Laufwerke müssen unterschiedlich sein")
            End If
            ComboBox155.Text = ""
            ComboBox155.SelectedIndex = -1

        End If

        thirdbootdrive = ComboBox155.Text
    End Sub

    Private Sub CheckBox113_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles CheckBox113.CheckedChanged 'Force Caching
        ' Enforces that at most one of the two force options is checked. Checking this box while
        ' CheckBox114 is checked shows a message and unchecks this box again.
        If CheckBox114.Checked = True And ForceCheck = False Then
            If guilanguage = "en-US" Then
                MessageBox.Show("Only ForceRedirect or ForceLocal can be selected")
            End If
            If guilanguage = "de" Then
                MessageBox.Show("Wählen Sie entweder ForceRedirect oder ForceLocal")
            End If
            ' ForceCheck is raised around the programmatic uncheck so that the re-entrant
            ' CheckedChanged call skips the message. It is lowered afterwards so the next user
            ' click is checked normally.
            ForceCheck = True
            CheckBox113.Checked = False
            ForceCheck = False
        End If
    End Sub


    Private Sub CheckBox114_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles CheckBox114.CheckedChanged 'Force Caching
        ' Mirror of CheckBox113_CheckedChanged_1: checking this box while CheckBox113 is checked
        ' shows the message and reverts this box, using ForceCheck the same way.
        If CheckBox113.Checked = True And ForceCheck = False Then
            If guilanguage = "en-US" Then
                MessageBox.Show("Only ForceRedirect or ForceLocal can be selected")
            End If
            If guilanguage = "de" Then
                MessageBox.Show("Wählen Sie entweder ForceRedirect oder ForceLocal")
            End If
            ForceCheck = True
            CheckBox114.Checked = False
            ForceCheck = False
        End If
    End Sub

    Private Sub CheckBox139_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox139.CheckedChanged
        ' Checking this box clears CheckBox3. Unchecking it leaves CheckBox3 as it is.
        If CheckBox139.Checked = True Then
            If CheckBox3.Checked = True Then
                CheckBox3.Checked = False
            End If
        End If
    End Sub
    Private Sub CheckBox140_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox140.CheckedChanged
        ' Same rule as CheckBox139: checking this box clears CheckBox3.
        If CheckBox140.Checked = True Then
            If CheckBox3.Checked = True Then
                CheckBox3.Checked = False
            End If
        End If
    End Sub
    Private Sub TextBox116_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox116.TextChanged
        ' Unless newconfig is True, an empty TextBox99 is filled with "PNLiteServer" before the
        ' icon request text is stored.
        If TextBox99.Text = "" And newconfig = False Then TextBox99.Text = "PNLiteServer"
        Request32bitICAIcons = TextBox116.Text
    End Sub
    Private Sub CheckBox141_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox141.CheckedChanged
        ' Fires on both checking and unchecking. Either way, an empty TextBox9 receives
        ' "Passwordserver" unless newconfig is True.
        If TextBox9.Text = "" And newconfig = False Then TextBox9.Text = "Passwordserver"
    End Sub
    '##Remote Controll Tab
    Private Sub TextBox117_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox117.TextChanged
        select_group_name = TextBox117.Text
    End Sub
    Private Sub TextBox118_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox118.TextChanged
        select_group_description = TextBox118.Text
    End Sub
    Private Sub ComboBox87_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox87.SelectedIndexChanged
        ' Applies the ComboBox47 rule, then stores the chosen group in icongroup.
        If ComboBox47.Text = "No" Or ComboBox47.Text = "" Then
            If newconfig = False Then ComboBox47.Text = "Yes"
        End If
        icongroup = ComboBox87.Text
    End Sub

End Class
