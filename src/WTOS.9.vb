' Event handlers for the WTOS form that keep a set of form-level configuration fields in step with
' the controls: each handler copies its control's text or value into a field, and many also fill a
' related control with a default or tick an enabling checkbox. Every default is skipped while
' GlobalVar.newconfig is True, so programmatic control updates made then do not cascade. Pairs of
' mutually exclusive inputs use the errormsg and admininputerror flags, because clearing one
' control re-raises its own change event. Messages exist only for GlobalVar.guilanguage "en-US"
' and "de". CleanString is a standalone helper that filters and deduplicates letters.
Imports System.IO.FileStream
Imports System.Text
Imports System.Text.RegularExpressions


Partial Public Class WTOS
    Inherits System.Windows.Forms.Form


    Private Sub ComboBox23_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox23.SelectedIndexChanged
        ' A connection setting switches ComboBox47 to "Yes" when it reads "No" or is blank.
        ' TextBox21, TextBox10 and TextBox59 apply the same rule.
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") AndAlso GlobalVar.newconfig = False Then ComboBox47.Text = "Yes"
        conman = ComboBox23.Text
    End Sub

    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged
        defaultuser = TextBox13.Text
    End Sub


    Private Sub TextBox38_TextChanged(sender As Object, e As EventArgs) Handles TextBox38.TextChanged
        defpassword = TextBox38.Text
    End Sub


    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        passwordserver = TextBox9.Text
    End Sub

    ''' <summary>
    ''' Choosing a protocol fills TextBox9 with "Passwordserver" when it is empty. Setting that text
    ''' raises TextBox9_TextChanged, which copies the name into passwordserver.
    ''' </summary>
    Private Sub ComboBox79_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox79.SelectedIndexChanged
        pwdsrvprotocol = ComboBox79.Text
        If TextBox9.Text = "" And GlobalVar.newconfig = False Then TextBox9.Text = "Passwordserver"

    End Sub

    ''' <summary>
    ''' Stores the encryption choice and fills the server name and protocol defaults, then rejects
    ''' encryption when ComboBox79 reads "rdp" in any letter case. The check runs after the
    ''' defaults, so a protocol that was blank becomes "ICA" and passes.
    ''' </summary>
    Private Sub ComboBox80_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox80.SelectedIndexChanged
        pwdsrvencryption = ComboBox80.Text
        If TextBox9.Text = "" And GlobalVar.newconfig = False Then TextBox9.Text = "Passwordserver"
        If ComboBox79.Text = "" And GlobalVar.newconfig = False Then ComboBox79.Text = "ICA"
        ' errormsg blocks re-entry: clearing ComboBox80 below raises this handler again, and that
        ' nested pass must not show a second message.
        If ComboBox79.Text.ToLower = "rdp" And errormsg = False Then
            errormsg = True
            ' When the language is neither "en-US" nor "de", no dialog appears, but the encryption
            ' is still cleared.
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Encryption is not supported with RDP protocol", "Error")
                Case "de"
                    MessageBox.Show("Verschlüsselung ist bei Auswahl von RDP nicht möglich", "Fehler")
            End Select
            pwdsrvencryption = ""
            ComboBox80.Text = ""
            ' Setting SelectedIndex to -1 raises SelectedIndexChanged while errormsg is True. The
            ' nested pass stores "" in pwdsrvencryption and skips this block, so the field stays
            ' empty.
            ComboBox80.SelectedIndex = -1
            errormsg = False
        End If
    End Sub

    Private Sub TextBox11_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox11.TextChanged
        ' Any VNC field ticks CheckBox109, unless GlobalVar.newconfig is True.
        If CheckBox109.Checked = False And GlobalVar.newconfig = False Then CheckBox109.Checked = True
        vncpass = TextBox11.Text
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If CheckBox109.Checked = False And GlobalVar.newconfig = False Then CheckBox109.Checked = True
        vncprompt = ComboBox3.Text
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        If CheckBox109.Checked = False And GlobalVar.newconfig = False Then CheckBox109.Checked = True
        If ComboBox3.Text = "" And GlobalVar.newconfig = False Then ComboBox3.Text = "Yes"
        ' Writing "5" into TextBox12 raises TextBox12_TextChanged, which clamps the value, so
        ' vnccounter ends up as "10", not "5".
        If TextBox12.Text = "" And GlobalVar.newconfig = False Then TextBox12.Text = "5"
        vncaccept = ComboBox4.Text
    End Sub

    Private Sub TextBox12_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox12.TextChanged
        If CheckBox109.Checked = False And GlobalVar.newconfig = False Then CheckBox109.Checked = True
        If ComboBox3.Text = "" And GlobalVar.newconfig = False Then ComboBox3.Text = "Yes"
        ' TextBox12 and ComboBox4 each default the other when it is blank, so filling either one
        ' completes the pair.
        If ComboBox4.Text = "" And GlobalVar.newconfig = False Then ComboBox4.Text = "Accept"
        vnccounter = TextBox12.Text
        ' The stored counter is clamped to 10–600, while TextBox12 keeps what was typed. Example:
        ' "5" stores "10", "700" stores "600", and "abc" has Val 0, so it stores "10". Nothing is
        ' clamped while GlobalVar.newconfig is True.
        If Val(vnccounter) < 10 And GlobalVar.newconfig = False Then vnccounter = "10"
        If Val(vnccounter) > 600 And GlobalVar.newconfig = False Then vnccounter = "600"
    End Sub

    Private Sub CheckBox46_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox46.CheckedChanged
        If CheckBox109.Checked = False And GlobalVar.newconfig = False Then CheckBox109.Checked = True
        If ComboBox3.Text = "" And GlobalVar.newconfig = False Then ComboBox3.Text = "Yes"

    End Sub

    Private Sub TextBox21_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox21.TextChanged
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") AndAlso GlobalVar.newconfig = False Then ComboBox47.Text = "Yes"
        notice = TextBox21.Text
    End Sub

    Private Sub NumericUpDown4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown4.ValueChanged
        ' This default is applied even while GlobalVar.newconfig is True. Setting TextBox21 raises
        ' its handler, which fills notice and may switch ComboBox47 to "Yes".
        If TextBox21.Text = "" Then TextBox21.Text = "Noticefile.txt"
        noticetimeout = NumericUpDown4.Value
        ' Any nonzero value below 9 becomes 10. Example: 5 stores 10, while 0 and 9 are kept as
        ' they are.
        If noticetimeout <> 0 And noticetimeout < 9 Then noticetimeout = "10"
    End Sub

    Private Sub CheckBox42_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox42.CheckedChanged
        If TextBox21.Text = "" Then TextBox21.Text = "Noticefile.txt"

    End Sub

    ''' <summary>
    ''' The plain and encrypted admin name are exclusive. Typing here while TextBox54 holds text
    ''' shows a warning, clears TextBox54 and adminusername_enc, and keeps the plain name.
    ''' TextBox54_TextChanged mirrors this, and TextBox53/TextBox55 do the same for the password.
    ''' </summary>
    Private Sub TextBox52_TextChanged(sender As Object, e As EventArgs) Handles TextBox52.TextChanged
        If Not GlobalVar.newconfig AndAlso CheckBox43.Checked = False Then CheckBox43.Checked = True
        If TextBox54.Text <> "" Then
            ' admininputerror is True only while this handler clears the other box. The nested
            ' TextBox54_TextChanged sees TextBox52 filled and the flag set, so it skips the whole
            ' block and assigns nothing.
            If admininputerror = False Then
                Select Case GlobalVar.guilanguage
                    Case "en-US"
                        MessageBox.Show("You cannot configure Adminname and encrypted Adminname at the same time", "Error")
                    Case "de"
                        MessageBox.Show("Es ist nicht möglich einen Adminnamen und einen verschlüsselten Adminnamen gleichzeitig anzugeben.", "Fehler")
                End Select
                admininputerror = True
                ' Clearing TextBox54 re-raises its handler. The flag must be set before this line,
                ' or that handler would warn again and clear TextBox52 in turn.
                TextBox54.Text = ""
                adminusername_enc = ""
                adminusername = TextBox52.Text
                admininputerror = False
            End If
        Else
            ' With the other box empty there is no conflict. The flag is reset here as well, so a
            ' stale True cannot suppress a later warning.
            adminusername = TextBox52.Text
            admininputerror = False
        End If
    End Sub

    Private Sub TextBox53_TextChanged(sender As Object, e As EventArgs) Handles TextBox53.TextChanged
        If Not GlobalVar.newconfig AndAlso CheckBox43.Checked = False Then CheckBox43.Checked = True
        ' Password counterpart of TextBox52_TextChanged: the plain password wins and TextBox55 and
        ' adminpassword_enc are cleared.
        If TextBox55.Text <> "" Then
            If admininputerror = False Then
                Select Case GlobalVar.guilanguage
                    Case "en-US"
                        MessageBox.Show("You cannot configure Admin password and encrypted Admin password at the same time", "Error")
                    Case "de"
                        MessageBox.Show("Es ist nicht möglich ein Admin Kennwort und einen verschlüsseltes Admin Kennwort gleichzeitig anzugeben.", "Fehler")
                End Select
                admininputerror = True
                TextBox55.Text = ""
                adminpassword_enc = ""
                adminpassword = TextBox53.Text
                admininputerror = False
            End If
        Else
            adminpassword = TextBox53.Text
            admininputerror = False
        End If
    End Sub

    Private Sub TextBox54_TextChanged(sender As Object, e As EventArgs) Handles TextBox54.TextChanged
        If Not GlobalVar.newconfig AndAlso CheckBox43.Checked = False Then CheckBox43.Checked = True
        ' Typing the encrypted name while TextBox52 holds text clears the plain name and
        ' adminusername, and keeps the encrypted value.
        If TextBox52.Text <> "" Then
            If admininputerror = False Then
                Select Case GlobalVar.guilanguage
                    Case "en-US"
                        MessageBox.Show("You cannot configure Adminname and encrypted Adminname at the same time", "Error")
                    Case "de"
                        MessageBox.Show("Es ist nicht möglich einen Adminnamen und einen verschlüsselten Adminnamen gleichzeitig anzugeben.", "Fehler")
                End Select
                admininputerror = True
                TextBox52.Text = ""
                adminusername = ""
                adminusername_enc = TextBox54.Text
                admininputerror = False
            End If
        Else
            adminusername_enc = TextBox54.Text
            admininputerror = False
        End If
    End Sub

    Private Sub TextBox55_TextChanged(sender As Object, e As EventArgs) Handles TextBox55.TextChanged
        If Not GlobalVar.newconfig AndAlso CheckBox43.Checked = False Then CheckBox43.Checked = True
        ' Typing the encrypted password while TextBox53 holds text clears the plain password and
        ' adminpassword, and keeps the encrypted value.
        If TextBox53.Text <> "" Then
            If admininputerror = False Then
                Select Case GlobalVar.guilanguage
                    Case "en-US"
                        MessageBox.Show("You cannot configure Admin password and encrypted Admin password at the same time", "Error")
                    Case "de"
                        MessageBox.Show("Es ist nicht möglich ein Admin Kennwort und einen verschlüsseltes Admin Kennwort gleichzeitig anzugeben.", "Fehler")
                End Select
                admininputerror = True
                TextBox53.Text = ""
                adminpassword = ""
                adminpassword_enc = TextBox55.Text
                admininputerror = False
            End If
        Else
            adminpassword_enc = TextBox55.Text
            admininputerror = False
        End If
    End Sub

    Private Sub TextBox20_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox20.TextChanged
        addcert = TextBox20.Text
    End Sub

    Private Sub TextBox106_TextChanged(sender As Object, e As EventArgs) Handles TextBox106.TextChanged
        ' CheckBox121 becomes enabled on any change, even when the password is erased, and nothing
        ' here disables it again.
        CheckBox121.Enabled = True
        If GlobalVar.newconfig = False Then
            ' When a PFX password is typed and no certificate name exists, "MyCertificate" is
            ' filled in, which also sets addcert through TextBox20_TextChanged.
            If TextBox20.Text = "" Then TextBox20.Text = "MyCertificate"
        End If
        pfxPassword = TextBox106.Text
    End Sub

    Private Sub TextBox22_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox22.TextChanged
        delcert = TextBox22.Text
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox11.SelectedIndexChanged
        fixlicense = ComboBox11.Text
    End Sub

    Private Sub ComboBox28_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox28.SelectedIndexChanged
        Language = ComboBox28.Text
    End Sub

    Private Sub ComboBox41_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox41.SelectedIndexChanged
        mousespeed = ComboBox41.Text
    End Sub

    Private Sub ComboBox42_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox42.SelectedIndexChanged
        mouseswap = ComboBox42.Text
    End Sub

    Private Sub ComboBox43_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox43.SelectedIndexChanged
        repeatdelay = ComboBox43.Text
    End Sub

    Private Sub ComboBox44_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox44.SelectedIndexChanged
        repeatrate = ComboBox44.Text
    End Sub

    Private Sub ComboBox50_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox50.SelectedIndexChanged
        ' Each dual-monitor setting ticks CheckBox44, as do ComboBox51, ComboBox52, ComboBox81 and
        ' CheckBox137. Unchecking is never done here.
        If Not GlobalVar.newconfig Then CheckBox44.Checked = True
        dualprimaryscreen = ComboBox50.Text
    End Sub

    Private Sub ComboBox51_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox51.SelectedIndexChanged
        If Not GlobalVar.newconfig Then CheckBox44.Checked = True
        dualmonitormode = ComboBox51.Text
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        ' generalsessionsettings is only ever set to True in these handlers. Checking or
        ' unchecking any of the listed boxes marks the general session settings as changed.
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox25_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox25.CheckedChanged
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox39_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox39.CheckedChanged
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox26.CheckedChanged
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox61_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox61.CheckedChanged
        ' Checking CheckBox61 ticks CheckBox26, whose own handler then sets
        ' generalsessionsettings.
        If CheckBox26.Checked = False And GlobalVar.newconfig = False Then CheckBox26.Checked = True
    End Sub

    Private Sub CheckBox60_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox60.CheckedChanged
        generalsessionsettings = True
    End Sub

    Private Sub NumericUpDown6_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown6.ValueChanged
        ' The spinner value is stored before the flag is raised, and the flag is set on every
        ' change.
        gen_mouseQtimer = NumericUpDown6.Value
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox94_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox94.CheckedChanged
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox100_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox100.CheckedChanged
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox104_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox104.CheckedChanged
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox105_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox105.CheckedChanged
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox110_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox110.CheckedChanged
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox131_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox131.CheckedChanged
        generalsessionsettings = True
    End Sub

    Private Sub CheckBox146_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox146.CheckedChanged
        generalsessionsettings = True
    End Sub

    ''' <summary>
    ''' Uppercases the input, keeps only the letters A through Y, and removes repeats while keeping
    ''' each letter's first position. Example: "hello zebra" becomes "HELLOEBRA" after filtering (Z
    ''' and the space are dropped) and "HELOBRA" after deduplication.
    ''' </summary>
    Public Function CleanString(ByVal input As String) As String
        input = input.ToUpper
        ' The class [^A-Y] also removes Z, digits, spaces, punctuation and any letter outside A–Y.
        input = System.Text.RegularExpressions.Regex.Replace(input, "[^A-Y]", "")
        Dim s As Char, r As New List(Of Char)
        For Each s In input.ToCharArray
            ' List.Contains scans linearly, which is enough here because at most 25 distinct
            ' letters can survive the filter.
            If Not r.Contains(s) Then r.Add(s)
        Next
        input = New String(r.ToArray)
        Return input
    End Function


    Private Sub TextBox10_TextChanged_1(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        ' The broker address is stored before ComboBox47 is adjusted, so vdibroker is filled even
        ' while GlobalVar.newconfig is True.
        vdibroker = TextBox10.Text
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") AndAlso GlobalVar.newconfig = False Then ComboBox47.Text = "Yes"
    End Sub

    Private Sub ComboBox59_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox59.SelectedIndexChanged
        conbrokertype = ComboBox59.Text
    End Sub

    ''' <summary>
    ''' Clicking this label shows the current text of TextBox53 in a dialog. Label149, Label156,
    ''' Label157 and Label177 do the same for TextBox55, TextBox54, TextBox11 and TextBox38.
    ''' </summary>
    Private Sub Label160_Click(sender As Object, e As EventArgs) Handles Label160.Click
        Select Case GlobalVar.guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox53.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox53.Text)
        End Select
    End Sub


    Private Sub Label149_Click(sender As Object, e As EventArgs) Handles Label149.Click
        Select Case GlobalVar.guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox55.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox55.Text)
        End Select
    End Sub

    Private Sub Label156_Click(sender As Object, e As EventArgs) Handles Label156.Click
        Select Case GlobalVar.guilanguage
            Case "en-US"
                MessageBox.Show("The account is: " & TextBox54.Text)
            Case "de"
                MessageBox.Show("Das Konto lautet: " & TextBox54.Text)
        End Select
    End Sub

    Private Sub Label157_Click(sender As Object, e As EventArgs) Handles Label157.Click
        Select Case GlobalVar.guilanguage
            Case "en-US"
                MessageBox.Show("The VNC password is: " & TextBox11.Text)
            Case "de"
                MessageBox.Show("Das VNC Kennwort lautet: " & TextBox11.Text)
        End Select
    End Sub

    Private Sub Label177_Click(sender As Object, e As EventArgs) Handles Label177.Click
        Select Case GlobalVar.guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox38.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox38.Text)
        End Select
    End Sub

    Private Sub TextBox59_TextChanged(sender As Object, e As EventArgs) Handles TextBox59.TextChanged
        virtualcenter = TextBox59.Text
        If (ComboBox47.Text = "No" Or ComboBox47.Text = "") AndAlso GlobalVar.newconfig = False Then ComboBox47.Text = "Yes"
    End Sub

    Private Sub ComboBox52_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox52.SelectedIndexChanged
        If Not GlobalVar.newconfig Then CheckBox44.Checked = True
        dualtaskbar = ComboBox52.Text
    End Sub

    Private Sub ComboBox81_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox81.SelectedIndexChanged
        If Not GlobalVar.newconfig Then CheckBox44.Checked = True
        dualalign = ComboBox81.Text
    End Sub

    Private Sub CheckBox137_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox137.CheckedChanged
        If Not GlobalVar.newconfig Then CheckBox44.Checked = True
    End Sub

    Private Sub TextBox60_TextChanged(sender As Object, e As EventArgs) Handles TextBox60.TextChanged
        tcxlicense = TextBox60.Text
    End Sub

    Private Sub NumericUpDown5_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown5.ValueChanged
        ' The NumericUpDown Value is assigned directly to dnsttl, with no range check in this
        ' handler.
        dnsttl = NumericUpDown5.Value
    End Sub

    Private Sub TextBox61_TextChanged(sender As Object, e As EventArgs) Handles TextBox61.TextChanged
        disport = TextBox61.Text
        ' The port and each of the following checkboxes set disservice to True, and nothing in
        ' these handlers sets it back to False.
        disservice = True
    End Sub

    Private Sub CheckBox56_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox56.CheckedChanged
        disservice = True

    End Sub

    Private Sub CheckBox57_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox57.CheckedChanged
        disservice = True
    End Sub

    Private Sub CheckBox58_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox58.CheckedChanged
        disservice = True
    End Sub

    Private Sub CheckBox59_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox59.CheckedChanged
        disservice = True
    End Sub

    Private Sub CheckBox107_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox107.CheckedChanged
        disservice = True
    End Sub

    Private Sub TextBox62_TextChanged(sender As Object, e As EventArgs) Handles TextBox62.TextChanged
        s10flash = TextBox62.Text
    End Sub

    Private Sub HowToConfigureDDCLiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HowToConfigureDDCLiteToolStripMenuItem.Click
        ' The help form is shown modally. Its result is not used, and the form is disposed
        ' explicitly because a form shown with ShowDialog is not disposed when it closes.
        Dim ddchelp As DDClite_Help = New DDClite_Help
        Dim dialogresult As DialogResult = ddchelp.ShowDialog()
        If dialogresult = Windows.Forms.DialogResult.OK Then
        End If
        ddchelp.Dispose()
        ddchelp = Nothing
    End Sub

    Private Sub TextBox68_TextChanged(sender As Object, e As EventArgs) Handles TextBox68.TextChanged
        username_ini_pw = TextBox68.Text
    End Sub


    Private Sub ComboBox55_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox55.SelectedIndexChanged
        ExitIni = ComboBox55.Text
    End Sub


    Private Sub CheckBox86_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox86.CheckedChanged
        ' CheckBox86 and CheckBox69 mirror each other. With GlobalVar.newconfig False, checking
        ' either one checks the other. While it is True, any change unchecks the partner, which
        ' raises the partner's handler and unchecks this box too, so both end up cleared.
        If CheckBox86.Checked = True And GlobalVar.newconfig = False Then CheckBox69.Checked = True Else CheckBox69.Checked = False
    End Sub

    Private Sub CheckBox69_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox69.CheckedChanged
        If CheckBox69.Checked = True And GlobalVar.newconfig = False Then CheckBox86.Checked = True Else CheckBox86.Checked = False
    End Sub

    Private Sub TextBox73_TextChanged(sender As Object, e As EventArgs) Handles TextBox73.TextChanged
        ' The typed text gets a "0x" prefix without validation. Example: "1A2B" stores "0x1A2B",
        ' and an empty box stores "0x".
        vendorid = "0x" + TextBox73.Text
    End Sub

    Private Sub TextBox80_TextChanged(sender As Object, e As EventArgs) Handles TextBox80.TextChanged
        productid = "0x" + TextBox80.Text
        ' The prompt appears on every change while VendorID is empty, so each keystroke in the
        ' ProductID box shows it again.
        If TextBox73.Text = "" And GlobalVar.newconfig = False Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Please enter VendorID")
                Case "de"
                    MessageBox.Show("Bitte geben Sie die VendorID ein")
            End Select
        End If
    End Sub

    Private Sub TextBox81_TextChanged(sender As Object, e As EventArgs) Handles TextBox81.TextChanged
        ' Each later USB field checks every earlier field in order (vendor, product, class,
        ' subclass) and shows one prompt for each field that is blank.
        usbclass = "0x" + TextBox81.Text
        If TextBox73.Text = "" And GlobalVar.newconfig = False Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Please enter VendorID")
                Case "de"
                    MessageBox.Show("Bitte geben Sie die VendorID ein")
            End Select
        End If
        If TextBox80.Text = "" And GlobalVar.newconfig = False Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Please enter ProductID")
                Case "de"
                    MessageBox.Show("Bitte geben Sie die ProduktID ein")
            End Select
        End If
    End Sub

    Private Sub TextBox82_TextChanged(sender As Object, e As EventArgs) Handles TextBox82.TextChanged
        usbsubclass = "0x" + TextBox82.Text
        If TextBox73.Text = "" And GlobalVar.newconfig = False Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Please enter VendorID")
                Case "de"
                    MessageBox.Show("Bitte geben Sie die VendorID ein")
            End Select
        End If
        If TextBox80.Text = "" And GlobalVar.newconfig = False Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Please enter ProductID")
                Case "de"
                    MessageBox.Show("Bitte geben Sie die ProduktID ein")
            End Select
        End If
        If TextBox81.Text = "" And GlobalVar.newconfig = False Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Please enter USB Class")
                Case "de"
                    MessageBox.Show("Bitte geben Sie die USB Klasse ein")
            End Select
        End If
    End Sub

    Private Sub TextBox83_TextChanged(sender As Object, e As EventArgs) Handles TextBox83.TextChanged
        usbprotocol = "0x" + TextBox83.Text
        If TextBox73.Text = "" And GlobalVar.newconfig = False Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Please enter VendorID")
                Case "de"
                    MessageBox.Show("Bitte geben Sie die VendorID ein")
            End Select
        End If
        If TextBox80.Text = "" And GlobalVar.newconfig = False Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Please enter ProductID")
                Case "de"
                    MessageBox.Show("Bitte geben Sie die ProduktID ein")
            End Select
        End If
        If TextBox81.Text = "" And GlobalVar.newconfig = False Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Please enter USB Class")
                Case "de"
                    MessageBox.Show("Bitte geben Sie die USB Klasse ein")
            End Select
        End If
        If TextBox82.Text = "" And GlobalVar.newconfig = False Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("Please enter USB SubClass")
                Case "de"
                    MessageBox.Show("Bitte geben Sie die USB Subklasse ein")
            End Select
        End If
    End Sub

    Private Sub ComboBox82_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox82.SelectedIndexChanged
        ' The redirection type is stored exactly as shown in ComboBox82, with no mapping.
        RedirectionType = ComboBox82.Text
    End Sub

    Private Sub ComboBox63_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox63.SelectedIndexChanged
        mmrscale = ComboBox63.Text
    End Sub


    Private Sub TextBox74_TextChanged(sender As Object, e As EventArgs) Handles TextBox74.TextChanged
        rdpmaxbmpcache = TextBox74.Text
        ' An empty box turns enablerdpglobal off and skips the range check, so rdpmaxbmpcache
        ' stays "".
        If rdpmaxbmpcache = "" Then
            enablerdpglobal = False
            Exit Sub
        End If
        ' Anything outside 128–1024 falls back to 128. Example: 64 and 2048 both store 128.
        ' Non-numeric text such as "12a" also stores 128.
        If Not IsNumeric(rdpmaxbmpcache) OrElse CDbl(rdpmaxbmpcache) < 128 Or CDbl(rdpmaxbmpcache) > 1024 Then rdpmaxbmpcache = 128
    End Sub

    Private Sub ComboBox68_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox68.SelectedIndexChanged
        defaultrdpcolor = ComboBox68.Text
        ' Display labels are mapped to codes: "32-Bit" becomes "2", "16-Bit" becomes "1", and
        ' "256" becomes "0". Any other text is stored unchanged.
        Select Case defaultrdpcolor
            Case "32-Bit"
                defaultrdpcolor = "2"
            Case "16-Bit"
                defaultrdpcolor = "1"
            Case "256"
                defaultrdpcolor = "0"
        End Select
        ' Only an empty selection turns enablerdpglobal off. A non-empty selection leaves the flag
        ' as it was and does not set it back to True.
        If defaultrdpcolor = "" Then
            enablerdpglobal = False
            Exit Sub
        End If
    End Sub


    Private Sub ComboBox57_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox57.SelectedIndexChanged
        charset = ComboBox57.Text
        ' Choosing a character set fills ComboBox28 with "German" when it is blank, unless
        ' GlobalVar.newconfig is True.
        If ComboBox28.Text = "" And GlobalVar.newconfig = False Then ComboBox28.Text = "German"
    End Sub

    Private Sub TextBox84_TextChanged(sender As Object, e As EventArgs) Handles TextBox84.TextChanged
        languagesbar = TextBox84.Text
        ' A language bar entry ticks CheckBox90, unless GlobalVar.newconfig is True.
        If CheckBox90.Checked = False And GlobalVar.newconfig = False Then CheckBox90.Checked = True
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateToolStripMenuItem.Click
        ' webupdate is called directly from the click handler, so the handler returns only after
        ' webupdate returns.
        webupdate()
    End Sub
End Class
