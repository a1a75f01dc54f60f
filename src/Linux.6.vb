' Loads a settings text file picked by the user into the controls of the Linux form and into its
' session lists. The menu handler reads the file line by line, lowercases each line and sends it
' down one of three paths: auth and ldap lines, drive and port lists, and general key=value lines.
' Each path writes straight into text boxes, combo boxes and check boxes. A line such as
' "connect=ica \" starts a block of backslash-continued lines that fills one new session object,
' which is added to a global array and as a row in one of ListView1 to ListView8. State shared
' across lines includes printertyp, smbset, the session counters and schleife_verlassen, which
' tells the outer loop that a block has already read ahead.
Imports System.IO
Imports Microsoft.Win32
Imports System.Web.Security.Membership
Imports System.Web.UI.Adapters.ControlAdapter
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices

Partial Public Class Linux
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the Open menu item is clicked, and reads nothing unless the dialog returns OK.
    ''' Controls are only ever given a value here and check boxes are only ever ticked, never
    ''' unticked, so a control the new file does not name keeps what it showed before the load. List
    ''' view rows and global array entries are appended and never removed in this method, so loading
    ''' twice adds the second file's sessions after the first file's.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' comports holds the setting name, "comports" or "lptports", while an RDP block parses a
        ' port line. uiconfig holds the value of a uiconfig line in a terminal emulation block
        ' before that value is split on commas into flags.
        Dim uiconfig, comports As String
        ' j is the index of the last space in the current middle piece of a general line. The
        ' smbprinter share parsing reuses it to cut the share text out of piece 1, which gives the
        ' full share when piece 1 is the piece j was just taken from.
        Dim j As Integer
        ' readfile is cleared before the dialog opens, so a cancelled or closed dialog leaves it
        ' False and the whole read is skipped.
        readfile = False
        ' Only ICA and RDP numbering restarts at 1 in this method. The browser, terminal
        ' emulation, SSH, XDMCP, VNC and NX counters are not reset here and continue from whatever
        ' number they hold.
        licasessioncounter = 1
        ' The RDP row numbers restart at 1 together with the ICA ones, so the first RDP block of
        ' this file is shown as "1.".
        lrdpsessioncounter = 1
        ' The dialog opens in settings_path; the path the user picks is read only after OK.
        OpenFileDialog1.InitialDirectory = settings_path
        ' Only DialogResult.OK sets readfile, so any other result leaves the form untouched.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            readfile = True
        End If
        ' Opening the reader and all parsing depend on a confirmed file.
        If readfile = True Then
            ' The same reader serves the outer loop and every read made inside a session block, so
            ' a block moves the file position forward for the outer loop as well. It is closed
            ' once the outer loop has reached end of file.
            Dim sr As New StreamReader(OpenFileDialog1.FileName)
            Dim d As Integer
            Dim key, value As String
            Dim setting As String
            Dim array() As String
            Dim spliter() As String
            Dim line As String = ""
            key = ""
            value = ""
            ' The first line is read before the loop so the Do Until test can stop at once; an
            ' empty file returns Nothing, the loop body never runs and the reader is closed
            ' straight away.
            line = sr.ReadLine()

            'reading file line by line and veryfiing if keyword is getting matched
            Do Until line Is Nothing
                ' Set by a session block below, which leaves the line after it in line.
                schleife_verlassen = False

                ' Comment tests look at the raw line before any trimming or lowercasing, so a line
                ' with spaces in front of ";" or "#" is not skipped and goes on to the parsers.
                If line.StartsWith(";") Then

                ElseIf line.StartsWith("#") Then
                Else
                    ' Because the whole line is lowercased here, every key below is compared in
                    ' lower case and every value is stored in lower case; display texts such as
                    ' "Hard Disk" come from the mappings, and hotkey shift values are upper-cased
                    ' again before display. Removing double quotes lets desktop="my pic.jpg" be
                    ' parsed as desktop=my pic.jpg.
                    line = line.ToLower.Replace(ControlChars.Quote, Nothing)

                    'authentification
                    If line.StartsWith("auth") Or line.StartsWith("ldap.conf=") Then
                        ' Every line that starts with "auth" enters this branch, including lines
                        ' whose first key is auth or authmode; those set nothing here, so the
                        ' wireless auth and authmode keys are read only when another key comes
                        ' before them on the line. Only auth_smb.conf and ldap.conf lines are
                        ' parsed further.
                        If line.StartsWith("auth_smb.conf=") Or line.StartsWith("ldap.conf=") Then
                            ' The line is split on single spaces into key=value words, so no value
                            ' on these lines can hold a space. Example: "auth_smb.conf=domain=corp
                            ' server=dc1" gives the words "auth_smb.conf=domain=corp" and
                            ' "server=dc1".
                            array = line.Split(" ".ToCharArray)
                            For i = 0 To array.GetUpperBound(0)
                                'cycle throu all param line by line and fill the values to the appropriate field
                                array(i) = array(i).Trim()
                                ' Cutting at the last "=" keeps everything before it as the key.
                                ' In "auth_smb.conf=domain=corp" the last "=" is at index 20,
                                ' giving key "auth_smb.conf=domain" and value "corp"; in
                                ' "server=dc1" it is at index 6, giving key "server" and value
                                ' "dc1". Each word is expected to contain an "=".
                                d = array(i).LastIndexOf("=")
                                key = array(i).Substring(0, d)
                                value = array(i).Substring(d + 1)

                                ' The domain is recognised only in its prefixed form, which is how
                                ' the first word of an auth_smb.conf line arrives; the words after
                                ' it are matched by their bare names. Domain, server and backup
                                ' server all tick CheckBox218.
                                If key = "auth_smb.conf=domain" Then
                                    CheckBox218.Checked = True
                                    TextBox207.Text = value
                                End If

                                ' server is matched by its bare name on either kind of line,
                                ' because the line kind is not checked here; it fills TextBox290
                                ' and ticks CheckBox218 even on an ldap.conf line.
                                If key = "server" Then
                                    CheckBox218.Checked = True
                                    TextBox290.Text = value
                                End If

                                ' backupserver follows the same rule as server and fills
                                ' TextBox295.
                                If key = "backupserver" Then
                                    CheckBox218.Checked = True
                                    TextBox295.Text = value
                                End If

                                ' The LDAP server arrives as the prefixed first word of an
                                ' ldap.conf line, as in "ldap.conf=server=ldap1"; it and dcbase
                                ' tick CheckBox219.
                                If key = "ldap.conf=server" Then
                                    CheckBox219.Checked = True
                                    TextBox285.Text = value
                                End If

                                ' dcbase is matched bare, like server, on either kind of line, and
                                ' fills TextBox300.
                                If key = "dcbase" Then
                                    CheckBox219.Checked = True
                                    TextBox300.Text = value
                                End If

                            Next
                        End If
                    ElseIf line.StartsWith("icadrives=") Or line.StartsWith("icacomports=") Then
                        ' setting is the text before the first "=", so it is "icadrives" or
                        ' "icacomports"; it becomes the stem of each generated key below.
                        setting = line.Substring(0, line.IndexOf("="))
                        ' Every "=" after the setting name is turned into "," so both characters
                        ' separate list items. Example: "icacomports=com1,/dev/ttys0" gives the
                        ' pieces "com1" and "/dev/ttys0"; "icadrives=a=b,c" gives "a", "b" and
                        ' "c".
                        array = line.Substring(setting.Length + 1).Replace("=", ",").Split(",".ToCharArray)
                        For i = 0 To array.GetUpperBound(0)
                            'cycle throu all param line by line and fill the values to the appropriate field
                            array(i) = array(i).Trim()
                            ' No piece can still contain "=" after the replacement, so d is always
                            ' -1 and Substring(d + 1) returns the whole trimmed piece as the
                            ' value.
                            d = array(i).LastIndexOf("=")
                            ' Keys are numbered by position: piece 0 gets the bare setting name
                            ' and piece n gets the name followed by n. The example above gives
                            ' icacomports = "com1" and icacomports1 = "/dev/ttys0". Pieces beyond
                            ' the positions tested below set nothing.
                            key = setting & IIf(i = 0, "", i.ToString)
                            value = array(i).Substring(d + 1)
                            ' icadrives uses four positions: pieces 0, 1 and 2 go to ComboBox23,
                            ' ComboBox22 and ComboBox21, and piece 3 goes to TextBox21.
                            If key = "icadrives" Then
                                ComboBox23.Text = value
                                ComboBox23.Refresh()
                            End If
                            If key = "icadrives1" Then
                                ComboBox22.Text = value
                                ComboBox22.Refresh()
                            End If
                            If key = "icadrives2" Then
                                ComboBox21.Text = value
                                ComboBox21.Refresh()
                            End If
                            ' The fourth drive position is a free text box rather than a combo
                            ' box, so it is set without a Refresh.
                            If key = "icadrives3" Then
                                TextBox21.Text = value
                            End If
                            ' icacomports uses two positions, ComboBox20 for piece 0 and
                            ' ComboBox19 for piece 1.
                            If key = "icacomports" Then
                                ComboBox20.Text = value
                                ComboBox20.Refresh()
                            End If
                            If key = "icacomports1" Then
                                ComboBox19.Text = value
                                ComboBox19.Refresh()
                            End If
                        Next
                    Else
                        ' Lines here have the form "key1=value1 key2=value2 ... keyN=valueN".
                        ' Splitting on "=" leaves each middle piece holding one value followed by
                        ' the next key: "a=1 b=2 c=3" becomes "a", "1 b", "2 c", "3". Piece 0 is
                        ' the first key. Each middle piece is split at its last space into a value
                        ' and the next key. The final piece is the last value in full. A middle
                        ' piece with no space is the part of a value before its own "=", and is
                        ' joined back to the piece after it.
                        array = line.Split("=".ToCharArray)
                        ' VB evaluates a For loop's end value once, before the first pass, so a
                        ' session block that reassigns array inside this loop does not change how
                        ' many passes it makes. A "connect=... \" line splits into two pieces, so
                        ' its block runs in the second and final pass, with i equal to 1.
                        For i = 0 To array.GetUpperBound(0)
                            'cycle throu all param line by line and fill the values to the appropriate field
                            array(i) = array(i).Trim()
                            ' Piece 0 only supplies the first key; its value is stored when the
                            ' next piece is reached.
                            If i = 0 Then
                                key = array(0)
                            ElseIf i < array.GetUpperBound(0) Then ' span und wert in zerlegen, überprüfen ob value mit sapc 
                                ' Example: "a=x=y b=1" splits into "a", "x", "y b" and "1". Piece
                                ' "x" has no space, so piece 2 becomes "x=y b" and the loop moves
                                ' on with key still "a"; piece 2 then gives a the value "x=y" and
                                ' names the next key b.
                                If array(i).IndexOf(" ") < 0 Then array(i + 1) = array(i) & "=" & array(i + 1) : Continue For
                                ' Values in the middle may contain spaces, since only the last
                                ' word is taken as the next key. "desktop=my pic.jpg layout=x"
                                ' gives desktop "my pic.jpg" and then layout "x".
                                j = array(i).LastIndexOf(" ")
                                ' value is the piece up to its last space, trimmed: for "1 b", j
                                ' is 1 and value is "1". The tests from here to the key update at
                                ' the end of this branch handle every key that is not the last on
                                ' its line; the Else branch handles the last key and repeats many
                                ' of these tests.
                                value = array(i).Substring(0, j).Trim
                                ' privilege copies its value into ComboBox33 exactly as read, in
                                ' lower case.
                                If key = "privilege" Then
                                    ComboBox33.Text = value
                                    ComboBox33.Refresh()
                                End If
                                ' lockdown, autohide, autosignoff and shutdown test only that the
                                ' key is present, so any value, including "0", ticks their check
                                ' box.
                                If key = "lockdown" Then
                                    CheckBox32.Checked = True
                                End If
                                ' desktoptaskbar is tested in both branches, so it is read
                                ' wherever it stands on the line.
                                If key = "desktoptaskbar" Then
                                    ComboBox9.Text = value
                                    ComboBox9.Refresh()
                                End If
                                If key = "autohide" Then
                                    CheckBox2.Checked = True
                                End If
                                If key = "autosignoff" Then
                                    CheckBox12.Checked = True
                                End If
                                If key = "shutdown" Then
                                    CheckBox13.Checked = True
                                End If
                                ' The serial port settings, serial, baud, parity, stop, size and
                                ' flow, are copied as read into ComboBox34 to ComboBox39, both
                                ' here and in the Else branch.
                                If key = "serial" Then
                                    ComboBox34.Text = value
                                    ComboBox34.Refresh()
                                End If
                                If key = "baud" Then
                                    ComboBox35.Text = value
                                    ComboBox35.Refresh()
                                End If
                                If key = "parity" Then
                                    ComboBox36.Text = value
                                    ComboBox36.Refresh()
                                End If
                                If key = "stop" Then
                                    ComboBox37.Text = value
                                    ComboBox37.Refresh()
                                End If
                                If key = "size" Then
                                    ComboBox38.Text = value
                                    ComboBox38.Refresh()
                                End If
                                If key = "flow" Then
                                    ComboBox39.Text = value
                                    ComboBox39.Refresh()
                                End If
                                ' desktop may hold spaces in the middle of a line, as the earlier
                                ' comment shows, and goes to TextBox35 in lower case.
                                If key = "desktop" Then
                                    TextBox35.Text = value
                                End If
                                ' layout copies its value into ComboBox32 as read.
                                If key = "layout" Then
                                    ComboBox32.Text = value
                                    ComboBox32.Refresh()
                                End If
                                ' screensaver holds a number of minutes that is turned into a
                                ' label for ComboBox26.
                                If key = "screensaver" Then
                                    ' Only 0, 1, 5, 10, 20, 30, 60, 120 and 180 have labels; any
                                    ' other value leaves ComboBox26 with its previous text, and
                                    ' the Refresh runs either way.
                                    Select Case value
                                        Case "0"
                                            ComboBox26.Text = "Disabled"
                                        Case "1"
                                            ComboBox26.Text = "1 Minute"
                                        Case "5"
                                            ComboBox26.Text = "5 Minutes"
                                        Case "10"
                                            ComboBox26.Text = "10 Minutes"
                                        Case "20"
                                            ComboBox26.Text = "20 Minutes"
                                        Case "30"
                                            ComboBox26.Text = "30 Minutes"
                                        Case "60"
                                            ComboBox26.Text = "60 Minutes"
                                        Case "120"
                                            ComboBox26.Text = "120 Minutes"
                                        Case "180"
                                            ComboBox26.Text = "180 Minutes"
                                    End Select
                                    ' The Refresh runs even when no case matched, with the combo
                                    ' box text left as it was.
                                    ComboBox26.Refresh()
                                End If
                                If key = "lockterminal" Then
                                    ComboBox45.Text = value
                                    ComboBox45.Refresh()
                                End If
                                ' type selects the screensaver kind by number 0 to 3; any other
                                ' number leaves ComboBox27 unchanged.
                                If key = "type" Then
                                    Select Case value
                                        Case "0"
                                            ComboBox27.Text = "Turn Screen Off"
                                        Case "1"
                                            ComboBox27.Text = "Flying Bubbles"
                                        Case "2"
                                            ComboBox27.Text = "Floating Lines"
                                        Case "3"
                                            ComboBox27.Text = "Moving Image"
                                    End Select
                                    ComboBox27.Refresh()
                                End If
                                ' image is stored as read, in lower case, in TextBox26.
                                If key = "image" Then
                                    TextBox26.Text = value

                                End If

                                ' timezone values arrive in lower case and value is replaced by
                                ' the label shown in ComboBox85; for example "cet" becomes
                                ' "Central European" and "gmt+09" becomes "GMT + 9:00". An
                                ' unlisted value leaves the box unchanged. The same Select Case is
                                ' repeated in the Else branch.
                                If key = "timezone" Then
                                    Select Case value
                                        Case "newfoundland"
                                            value = "Newfoundland"
                                            ComboBox85.Text = value
                                        Case "awst"
                                            value = "Atlantic"
                                            ComboBox85.Text = value
                                        Case "acst"
                                            value = "Northern Territory"
                                            ComboBox85.Text = value
                                        Case "acdt"
                                            value = "South Australian"
                                            ComboBox85.Text = value
                                        Case "aest"
                                            value = "Queensland"
                                            ComboBox85.Text = value
                                        Case "aedt"
                                            value = "New South Wales,Victoria,Tasmania"
                                            ComboBox85.Text = value
                                        Case "est5edt"
                                            value = "Eastern"
                                            ComboBox85.Text = value
                                        Case "cst6cdt"
                                            value = "Central"
                                            ComboBox85.Text = value
                                        Case "mst7mdt"
                                            value = "Mountain"
                                            ComboBox85.Text = value
                                        Case "pst8pdt"
                                            value = "Pacific"
                                            ComboBox85.Text = value
                                        Case "est"
                                            value = "Indiana"
                                            ComboBox85.Text = value
                                        Case "mst"
                                            value = "Arizona"
                                            ComboBox85.Text = value
                                        Case "alaska"
                                            value = "Alaska"
                                            ComboBox85.Text = value
                                        Case "aleutian"
                                            value = "Aleutian"
                                            ComboBox85.Text = value
                                        Case "hst"
                                            value = "Hawaii"
                                            ComboBox85.Text = value
                                        Case "gmt"
                                            value = "GMT"
                                            ComboBox85.Text = value
                                        Case "gb"
                                            value = "Great Britain"
                                            ComboBox85.Text = value
                                        Case "wet"
                                            value = "Western European"
                                            ComboBox85.Text = value
                                        Case "cet"
                                            value = "Central European"
                                            ComboBox85.Text = value
                                        Case "eet"
                                            value = "Eastern European"
                                            ComboBox85.Text = value
                                        Case "kabul"
                                            value = "Kabul"
                                            ComboBox85.Text = value
                                        Case "uct"
                                            value = "UCT"
                                            ComboBox85.Text = value
                                        Case "gmt+12"
                                            value = "GMT + 12:00"
                                            ComboBox85.Text = value
                                        Case "gmt+11"
                                            value = "GMT + 11:00"
                                            ComboBox85.Text = value
                                        Case "gmt+10"
                                            value = "GMT + 10:00"
                                            ComboBox85.Text = value
                                        Case "gmt+09"
                                            value = "GMT + 9:00"
                                            ComboBox85.Text = value
                                        Case "gmt+08"
                                            value = "GMT + 8:00"
                                            ComboBox85.Text = value
                                        Case "gmt+07"
                                            value = "GMT + 7:00"
                                            ComboBox85.Text = value
                                        Case "gmt+06"
                                            value = "GMT + 6:00"
                                            ComboBox85.Text = value
                                        Case "gmt+05"
                                            value = "GMT + 5:00"
                                            ComboBox85.Text = value
                                        Case "gmt+04"
                                            value = "GMT + 4:00"
                                            ComboBox85.Text = value
                                        Case "gmt+03"
                                            value = "GMT + 3:00"
                                            ComboBox85.Text = value
                                        Case "gmt+02"
                                            value = "GMT + 2:00"
                                            ComboBox85.Text = value
                                        Case "gmt+01"
                                            value = "GMT + 1:00"
                                            ComboBox85.Text = value
                                        Case "gmt-03"
                                            value = "GMT - 3:00"
                                            ComboBox85.Text = value
                                        Case "gmt-04"
                                            value = "GMT - 4:00"
                                            ComboBox85.Text = value
                                        Case "gmt-05"
                                            value = "GMT - 5:00"
                                            ComboBox85.Text = value
                                        Case "gmt-06"
                                            value = "GMT - 6:00"
                                            ComboBox85.Text = value
                                        Case "gmt-07"
                                            value = "GMT - 7:00"
                                            ComboBox85.Text = value
                                        Case "gmt-08"
                                            value = "GMT - 8:00"
                                            ComboBox85.Text = value
                                        Case "gmt-09"
                                            value = "GMT - 9:00"
                                            ComboBox85.Text = value
                                        Case "gmt-10"
                                            value = "GMT - 10:00"
                                            ComboBox85.Text = value
                                        Case "gmt-11"
                                            value = "GMT - 11:00"
                                            ComboBox85.Text = value
                                        Case "gmt-12"
                                            value = "GMT - 12:00"
                                            ComboBox85.Text = value
                                        Case "gmt-13"
                                            value = "GMT - 13:00"
                                            ComboBox85.Text = value
                                        Case "gmt-14"
                                            value = "GMT - 14:00"
                                            ComboBox85.Text = value
                                        Case "gmt-02"
                                            value = "GMT - 2:00"
                                            ComboBox85.Text = value
                                        Case "gmt-01"
                                            value = "GMT - 1:00"
                                            ComboBox85.Text = value
                                    End Select
                                    ' The Refresh runs whether or not the value matched a case.
                                    ComboBox85.Refresh()
                                End If
                                ' Only a value of "yes" ticks CheckBox17; any other value leaves
                                ' the box as it was.
                                If key = "daylight" Then
                                    If value.ToLower = "yes" Then
                                        CheckBox17.Checked = True
                                    End If
                                End If
                                ' start holds three two-digit fields: month, week of month and
                                ' weekday. Example: "030507" gives Value1 "03", Value2 "05" and
                                ' Value3 "07", shown as Mar, Last and Sun in ComboBox93,
                                ' ComboBox91 and ComboBox90. The value needs at least six
                                ' characters for the three Substring calls.
                                If key = "start" Then
                                    Value1 = value.Substring(0, 2)
                                    Value2 = value.Substring(2, 2)
                                    Value3 = value.Substring(4, 2)
                                    ' Each two-digit code is replaced by its label before it is
                                    ' shown; an unlisted code leaves that combo box's text
                                    ' unchanged.
                                    Select Case Value1
                                        Case "01"
                                            Value1 = "Jan"
                                            ComboBox93.Text = Value1
                                        Case "02"
                                            Value1 = "Feb"
                                            ComboBox93.Text = Value1
                                        Case "03"
                                            Value1 = "Mar"
                                            ComboBox93.Text = Value1
                                        Case "04"
                                            Value1 = "Apr"
                                            ComboBox93.Text = Value1
                                        Case "05"
                                            Value1 = "May"
                                            ComboBox93.Text = Value1
                                        Case "06"
                                            Value1 = "Jun"
                                            ComboBox93.Text = Value1
                                        Case "07"
                                            Value1 = "Jul"
                                            ComboBox93.Text = Value1
                                        Case "08"
                                            Value1 = "Aug"
                                            ComboBox93.Text = Value1
                                        Case "09"
                                            Value1 = "Sep"
                                            ComboBox93.Text = Value1
                                        Case "10"
                                            Value1 = "Oct"
                                            ComboBox93.Text = Value1
                                        Case "11"
                                            Value1 = "Nov"
                                            ComboBox93.Text = Value1
                                        Case "12"
                                            Value1 = "Dez"
                                            ComboBox93.Text = Value1
                                    End Select
                                    ComboBox93.Refresh()
                                    ' Week codes run from 01 to 05, with 05 shown as "Last".
                                    Select Case Value2
                                        Case "01"
                                            Value2 = "1st"
                                            ComboBox91.Text = Value2
                                        Case "02"
                                            Value2 = "2nd"
                                            ComboBox91.Text = Value2
                                        Case "03"
                                            Value2 = "3rd"
                                            ComboBox91.Text = Value2
                                        Case "04"
                                            Value2 = "4th"
                                            ComboBox91.Text = Value2
                                        Case "05"
                                            Value2 = "Last"
                                            ComboBox91.Text = Value2
                                    End Select

                                    ComboBox91.Refresh()
                                    ' Weekday codes run from 01 for Mon to 07 for Sun.
                                    Select Case Value3
                                        Case "01"
                                            Value3 = "Mon"
                                            ComboBox90.Text = Value3
                                        Case "02"
                                            Value3 = "Tue"
                                            ComboBox90.Text = Value3
                                        Case "03"
                                            Value3 = "Wed"
                                            ComboBox90.Text = Value3
                                        Case "04"
                                            Value3 = "Thu"
                                            ComboBox90.Text = Value3
                                        Case "05"
                                            Value3 = "Fri"
                                            ComboBox90.Text = Value3
                                        Case "06"
                                            Value3 = "Sat"
                                            ComboBox90.Text = Value3
                                        Case "07"
                                            Value3 = "Sun"
                                            ComboBox90.Text = Value3
                                    End Select
                                    ComboBox90.Refresh()
                                End If

                                ' end uses the same six-digit layout as start and fills
                                ' ComboBox92, ComboBox89 and ComboBox88. Value1 to Value3 are
                                ' shared with start, bootorder and community, and each branch
                                ' assigns them before reading them.
                                If key = "end" Then
                                    Value1 = value.Substring(0, 2)
                                    Value2 = value.Substring(2, 2)
                                    Value3 = value.Substring(4, 2)
                                    ' The month mapping matches the one used for start, but writes
                                    ' to ComboBox92.
                                    Select Case Value1
                                        Case "01"
                                            Value1 = "Jan"
                                            ComboBox92.Text = Value1
                                        Case "02"
                                            Value1 = "Feb"
                                            ComboBox92.Text = Value1
                                        Case "03"
                                            Value1 = "Mar"
                                            ComboBox92.Text = Value1
                                        Case "04"
                                            Value1 = "Apr"
                                            ComboBox92.Text = Value1
                                        Case "05"
                                            Value1 = "May"
                                            ComboBox92.Text = Value1
                                        Case "06"
                                            Value1 = "Jun"
                                            ComboBox92.Text = Value1
                                        Case "07"
                                            Value1 = "Jul"
                                            ComboBox92.Text = Value1
                                        Case "08"
                                            Value1 = "Aug"
                                            ComboBox92.Text = Value1
                                        Case "09"
                                            Value1 = "Sep"
                                            ComboBox92.Text = Value1
                                        Case "10"
                                            Value1 = "Oct"
                                            ComboBox92.Text = Value1
                                        Case "11"
                                            Value1 = "Nov"
                                            ComboBox92.Text = Value1
                                        Case "12"
                                            Value1 = "Dez"
                                            ComboBox92.Text = Value1
                                    End Select
                                    ' Each of the three combo boxes is refreshed after its own
                                    ' Select Case, matched or not.
                                    ComboBox92.Refresh()
                                    Select Case Value2
                                        Case "01"
                                            Value2 = "1st"
                                            ComboBox89.Text = Value2
                                        Case "02"
                                            Value2 = "2nd"
                                            ComboBox89.Text = Value2
                                        Case "03"
                                            Value2 = "3rd"
                                            ComboBox89.Text = Value2
                                        Case "04"
                                            Value2 = "4th"
                                            ComboBox89.Text = Value2
                                        Case "05"
                                            Value2 = "Last"
                                            ComboBox89.Text = Value2

                                    End Select

                                    ComboBox89.Refresh()
                                    Select Case Value3
                                        Case "01"
                                            Value3 = "Mon"
                                            ComboBox88.Text = Value3
                                        Case "02"
                                            Value3 = "Tue"
                                            ComboBox88.Text = Value3
                                        Case "03"
                                            Value3 = "Wed"
                                            ComboBox88.Text = Value3
                                        Case "04"
                                            Value3 = "Thu"
                                            ComboBox88.Text = Value3
                                        Case "05"
                                            Value3 = "Fri"
                                            ComboBox88.Text = Value3
                                        Case "06"
                                            Value3 = "Sat"
                                            ComboBox88.Text = Value3
                                        Case "07"
                                            Value3 = "Sun"
                                            ComboBox88.Text = Value3
                                    End Select
                                    ComboBox88.Refresh()
                                End If
                                ' The last 14 characters of the value are dropped and the rest is
                                ' shown; a 20-character value keeps its first 6 characters. The
                                ' value must have at least 14 characters.
                                If key = "timezonename" Then
                                    ComboBox87.Text = value.Remove(Len(value) - 14, 14)
                                    ComboBox87.Refresh()
                                End If
                                ' daylightname is cut the same way and shown in ComboBox86.
                                If key = "daylightname" Then
                                    ComboBox86.Text = value.Remove(Len(value) - 14, 14)
                                    ComboBox86.Refresh()
                                End If
                                ' printer sets printertyp from the port it names. printertyp is
                                ' not reset in this method, so it carries over to later lines
                                ' whose first key is printer.
                                If key = "printer" Then
                                    ' Local port names are shown upper-cased: "lpt1" appears as
                                    ' "LPT1" in ComboBox30.
                                    If value = "com1" Or value = "com2" Or value = "lpt1" Or value = "lpt2" Then
                                        ComboBox30.Text = value.ToUpper
                                        printertyp = "local"
                                    ElseIf value = "lpd" Then
                                        ' lpd marks a network printer; no combo box is set for it
                                        ' here, only printertyp.
                                        printertyp = "netz"
                                    ElseIf value = "smbprinter" Then
                                        ComboBox29.Text = value.ToUpper
                                        printertyp = "smb"
                                    ElseIf value = "jetdirectprinter" Then
                                        ComboBox29.Text = value.ToUpper
                                        printertyp = "jet"
                                    End If
                                End If
                                ' These keys apply only on a line whose first key is printer.
                                ' Example: "printer=lpt1 name=lp0 enabled=1" sets printertyp to
                                ' local at piece 1, then name fills TextBox32 with "lp0" at piece
                                ' 2, and enabled, the last key, ticks CheckBox28 in the Else
                                ' branch.
                                If array(0) = "printer" Then
                                    ' The same key names fill different boxes for local and
                                    ' network printers, chosen by printertyp.
                                    If printertyp = "local" Then
                                        If key = "name" Then
                                            TextBox32.Text = value
                                        End If
                                        If key = "modelid" Then
                                            TextBox31.Text = value
                                        End If
                                        If key = "enabled" Then
                                            CheckBox28.Checked = True
                                        End If
                                        If key = "enabledlpd" Then
                                            CheckBox29.Checked = True

                                        End If
                                        If key = "default" Then
                                            CheckBox136.Checked = True
                                        End If
                                    ElseIf printertyp = "netz" Then
                                        ' For a network printer every piece tested on the printer
                                        ' line ticks CheckBox37, including the piece that set
                                        ' printertyp to netz.
                                        CheckBox37.Checked = True
                                        If key = "host" Then
                                            TextBox27.Text = value
                                        End If
                                        If key = "name" Then
                                            TextBox23.Text = value
                                        End If
                                        If key = "queue" Then
                                            TextBox28.Text = value
                                        End If
                                        If key = "modelid" Then
                                            TextBox29.Text = value
                                        End If
                                        If key = "enabled" Then
                                            CheckBox27.Checked = True

                                        End If
                                    End If
                                End If
                                ' jetdirectprinter as a key takes the value written right after
                                ' it: for "jetdirectprinter=x name=y" TextBox204 gets "x".
                                If key = "jetdirectprinter" Then
                                    TextBox204.Text = value
                                End If
                                ' The other jetdirectprinter keys are read only on lines whose
                                ' first key is jetdirectprinter, so name, modelid and enabled on
                                ' printer or smbprinter lines go to other boxes.
                                If array(0) = "jetdirectprinter" Then
                                    If key = "name" Then
                                        TextBox203.Text = value
                                    End If
                                    If key = "modelid" Then
                                        TextBox202.Text = value
                                    End If
                                    If key = "enabled" Then
                                        CheckBox91.Checked = True
                                    End If
                                    If key = "enabledlpd" Then
                                        CheckBox22.Checked = True
                                    End If

                                End If
                                ' Example: "smbprinter=//srv/share name=lp" gives piece 1
                                ' "//srv/share name" and j = 11. The share text is "//srv/share",
                                ' dropping two characters leaves "srv/share", and splitting on "/"
                                ' puts "srv" in TextBox178 and "share" in TextBox181.
                                If array(0) = "smbprinter" Then
                                    If array(1) <> "" And smbset = False Then
                                        ' The share text is piece 1 up to j, which at piece 1 is
                                        ' the position of its last space.
                                        SmbShareValue = array(1).Substring(0, j).Trim
                                        ' The share text must start with two characters before the
                                        ' host name, as in "//srv/share".
                                        SmbShareValue = SmbShareValue.Remove(0, 2)
                                        ' The share text needs a "/" after its host part, since
                                        ' the second split piece fills TextBox181.
                                        spliter = SmbShareValue.Split("/".ToCharArray)
                                        TextBox178.Text = spliter(0)
                                        TextBox181.Text = spliter(1)
                                        ' smbset is set after the first parse and nothing in this
                                        ' method clears it, so later smbprinter lines leave
                                        ' TextBox178 and TextBox181 as they are.
                                        smbset = True
                                    End If
                                    ' The smbprinter name, username, domain, modelid and enabled
                                    ' keys fill the SMB boxes only on lines whose first key is
                                    ' smbprinter.
                                    If key = "name" Then
                                        TextBox180.Text = value
                                    End If

                                    If key = "username" Then
                                        TextBox177.Text = value
                                    End If
                                    If key = "password" Then
                                        TextBox176.Text = value
                                    End If
                                    If key = "domain" Then
                                        TextBox175.Text = value
                                    End If
                                    If key = "modelid" Then
                                        TextBox182.Text = value
                                    End If
                                    If key = "enabled" Then
                                        CheckBox142.Checked = True
                                    End If
                                End If


                                ' The wireless keys below do not test array(0), so they match on
                                ' any line; only the password leaves the smbprinter line's own
                                ' password to the SMB box above.
                                If key = "device" Then
                                    ComboBox79.Text = value
                                    ComboBox79.Refresh()
                                End If
                                If key = "auth" Then
                                    ComboBox81.Text = value
                                    ComboBox81.Refresh()
                                End If
                                If key = "authmode" Then
                                    ComboBox80.Text = value
                                    ComboBox80.Refresh()
                                End If
                                If key = "mode" Then
                                    ComboBox7.Text = value
                                    ComboBox7.Refresh()
                                End If
                                If key = "eapmethod" Then
                                    ComboBox84.Text = value
                                    ComboBox84.Refresh()
                                End If
                                If key = "ssid" Then
                                    TextBox14.Text = value
                                End If
                                If key = "identity" Then
                                    TextBox41.Text = value
                                End If
                                If key = "password" And array(0) <> "smbprinter" Then
                                    TextBox42.Text = value
                                End If
                                If key = "cacertificate" Then
                                    TextBox43.Text = value
                                End If
                                If key = "client_certificate" Then
                                    TextBox44.Text = value
                                End If
                                If key = "keyfile" Then
                                    TextBox45.Text = value
                                End If
                                If key = "keypass" Then
                                    TextBox46.Text = value
                                End If
                                If key = "pskkey" Then
                                    TextBox40.Text = value
                                End If
                                If key = "channel" Then
                                    ComboBox5.Text = value
                                    ComboBox5.Refresh()
                                End If
                                ' wepkey, keytype and keysize copy their values into ComboBox6,
                                ' ComboBox82 and ComboBox83 as read.
                                If key = "wepkey" Then
                                    ComboBox6.Text = value
                                    ComboBox6.Refresh()
                                End If
                                If key = "keytype" Then
                                    ComboBox82.Text = value
                                    ComboBox82.Refresh()
                                End If
                                If key = "keysize" Then
                                    ComboBox83.Text = value
                                    ComboBox83.Refresh()
                                End If
                                ' key1 to key4 fill TextBox19 down to TextBox16, in that reverse
                                ' order.
                                If key = "key1" Then
                                    TextBox19.Text = value
                                End If
                                If key = "key2" Then
                                    TextBox18.Text = value
                                End If
                                If key = "key3" Then
                                    TextBox17.Text = value
                                End If
                                If key = "key4" Then
                                    TextBox16.Text = value
                                End If
                                ' icahotkeys needs only to be present to tick CheckBox8.
                                If key = "icahotkeys" Then
                                    CheckBox8.Checked = True
                                End If
                                ' Each hotkey N from 1 to 15 has a char key and a shift key with
                                ' their own combo boxes. Shift values are upper-cased for display
                                ' because the line was lowercased; char values are shown as read,
                                ' except hotkey7char, which is also upper-cased.
                                If key = "hotkey1char" Then
                                    ComboBox12.Text = value
                                    ComboBox12.Refresh()
                                End If
                                If key = "hotkey1shift" Then
                                    ComboBox51.Text = value.ToUpper
                                    ComboBox51.Refresh()
                                End If
                                If key = "hotkey2char" Then
                                    ComboBox15.Text = value
                                    ComboBox15.Refresh()
                                End If
                                If key = "hotkey2shift" Then
                                    ComboBox52.Text = value.ToUpper
                                    ComboBox52.Refresh()
                                End If
                                If key = "hotkey3char" Then
                                    ComboBox16.Text = value
                                    ComboBox16.Refresh()
                                End If
                                If key = "hotkey3shift" Then
                                    ComboBox53.Text = value.ToUpper
                                    ComboBox53.Refresh()
                                End If
                                If key = "hotkey4char" Then
                                    ComboBox17.Text = value
                                    ComboBox17.Refresh()
                                End If
                                If key = "hotkey4shift" Then
                                    ComboBox54.Text = value.ToUpper
                                    ComboBox54.Refresh()
                                End If
                                If key = "hotkey5char" Then
                                    ComboBox18.Text = value
                                    ComboBox18.Refresh()
                                End If
                                If key = "hotkey5shift" Then
                                    ComboBox55.Text = value.ToUpper
                                    ComboBox55.Refresh()
                                End If
                                If key = "hotkey6char" Then
                                    ComboBox25.Text = value
                                    ComboBox25.Refresh()
                                End If
                                If key = "hotkey6shift" Then
                                    ComboBox56.Text = value.ToUpper
                                    ComboBox56.Refresh()
                                End If
                                ' hotkey7char is the one char value that is upper-cased before
                                ' display.
                                If key = "hotkey7char" Then
                                    ComboBox46.Text = value.ToUpper
                                    ComboBox46.Refresh()
                                End If
                                If key = "hotkey7shift" Then
                                    ComboBox57.Text = value.ToUpper
                                    ComboBox57.Refresh()
                                End If
                                If key = "hotkey8char" Then
                                    ComboBox48.Text = value
                                    ComboBox48.Refresh()
                                End If
                                If key = "hotkey8shift" Then
                                    ComboBox58.Text = value.ToUpper
                                    ComboBox58.Refresh()
                                End If
                                If key = "hotkey9char" Then
                                    ComboBox49.Text = value
                                    ComboBox49.Refresh()
                                End If
                                If key = "hotkey9shift" Then
                                    ComboBox59.Text = value.ToUpper
                                    ComboBox59.Refresh()
                                End If
                                If key = "hotkey10char" Then
                                    ComboBox50.Text = value
                                    ComboBox50.Refresh()
                                End If
                                If key = "hotkey10shift" Then
                                    ComboBox60.Text = value.ToUpper
                                    ComboBox60.Refresh()
                                End If
                                If key = "hotkey11char" Then
                                    ComboBox70.Text = value
                                    ComboBox70.Refresh()
                                End If
                                If key = "hotkey11shift" Then
                                    ComboBox69.Text = value.ToUpper
                                    ComboBox69.Refresh()
                                End If
                                If key = "hotkey12char" Then
                                    ComboBox68.Text = value
                                    ComboBox68.Refresh()
                                End If
                                If key = "hotkey12shift" Then
                                    ComboBox67.Text = value.ToUpper
                                    ComboBox67.Refresh()
                                End If
                                If key = "hotkey13char" Then
                                    ComboBox66.Text = value
                                    ComboBox66.Refresh()
                                End If
                                If key = "hotkey13shift" Then
                                    ComboBox65.Text = value.ToUpper
                                    ComboBox65.Refresh()
                                End If
                                If key = "hotkey14char" Then
                                    ComboBox64.Text = value
                                    ComboBox64.Refresh()
                                End If
                                If key = "hotkey14shift" Then
                                    ComboBox63.Text = value.ToUpper
                                    ComboBox63.Refresh()
                                End If
                                If key = "hotkey15char" Then
                                    ComboBox62.Text = value
                                    ComboBox62.Refresh()
                                End If
                                If key = "hotkey15shift" Then
                                    ComboBox61.Text = value.ToUpper
                                    ComboBox61.Refresh()
                                End If
                                ' The text after the last space becomes the key for the next
                                ' piece: for "1 b", Substring(1) is " b" and Trim leaves "b". This
                                ' runs after all the tests above, which still need the current
                                ' key.
                                key = array(i).ToLower.Substring(j).Trim
                            Else
                                ' The last piece is the whole value, spaces included: in "a=1 b=my
                                ' file" key b gets "my file". A line with a single "=" reaches
                                ' only this branch, at i = 1, with key taken from piece 0.
                                value = array(i)
                                ' Keys tested only in this branch, such as fileserver, rootpath,
                                ' bootorder, keyboard, language, community and the connect tests,
                                ' are recognised only when they are the last or only key on their
                                ' line; the same key in the middle of a line sets nothing.
                                If key = "fileserver" Then
                                    TextBox1.Text = value
                                End If
                                If key = "rootpath" Then
                                    TextBox2.Text = value
                                End If
                                ' autoload maps 0, 1 and 2 to their full labels; any other value
                                ' leaves ComboBox1 unchanged, and the Refresh still runs.
                                If key = "autoload" Then
                                    If (value = "0") Then
                                        ComboBox1.Text = "0 - No Upgrade or Downgrade"
                                    End If
                                    If (value = "1") Then
                                        ComboBox1.Text = "1 - Upgrade and Downgrade"
                                    End If
                                    If (value = "2") Then
                                        ComboBox1.Text = "2 - Only Upgrade"
                                    End If
                                    ComboBox1.Refresh()
                                End If
                                ' rapportserver fills TextBox3 as read.
                                If key = "rapportserver" Then
                                    TextBox3.Text = value
                                End If
                                ' The firmware server, root path, user name and password fill
                                ' TextBox166 to TextBox169 as read, in lower case.
                                If key = "firmwareserver" Then
                                    TextBox166.Text = value
                                End If
                                If key = "firmwarerootpath" Then
                                    TextBox167.Text = value
                                End If
                                If key = "firmwareusername" Then
                                    TextBox168.Text = value
                                End If
                                If key = "firmwarepassword" Then
                                    TextBox169.Text = value
                                End If
                                ' autopower, like enablelocal and the other flags here, ticks its
                                ' box on presence alone.
                                If key = "autopower" Then
                                    CheckBox14.Checked = True
                                End If
                                If key = "desktoptaskbar" Then
                                    ComboBox9.Text = value
                                    ComboBox9.Refresh()
                                End If
                                If key = "autohide" Then
                                    CheckBox2.Checked = True
                                End If
                                ' shutdowncounter is stored as text; no number check is made.
                                If key = "shutdowncounter" Then
                                    TextBox15.Text = value
                                End If
                                ' enablelocal ticks CheckBox15 on presence alone.
                                If key = "enablelocal" Then
                                    CheckBox15.Checked = True
                                End If
                                If key = "autosignoff" Then
                                    CheckBox12.Checked = True
                                End If
                                If key = "shutdown" Then
                                    CheckBox13.Checked = True
                                End If
                                If key = "privilege" Then
                                    ComboBox33.Text = value
                                    ComboBox33.Refresh()
                                End If
                                If key = "lockdown" Then
                                    CheckBox32.Checked = True
                                End If
                                ' The three desktop.disable keys tick CheckBox34, CheckBox1 and
                                ' CheckBox7 on presence alone.
                                If key = "desktop.disablechanges" Then
                                    CheckBox34.Checked = True
                                End If
                                If key = "desktop.disabletaskbar" Then
                                    CheckBox1.Checked = True
                                End If
                                If key = "desktop.disabledesktopmenu" Then
                                    CheckBox7.Checked = True
                                End If
                                If key = "bootorder" Then
                                    ' bootorder is read one character per boot slot from its first
                                    ' three characters: "uhp" selects USB, Hard Disk, PXE-LAN.
                                    ' Letters other than h, u, p and n leave that slot's combo box
                                    ' unchanged, and so do slots that a shorter value does not reach.
                                    Value1 = Mid(value, 1, 1)
                                    Value2 = Mid(value, 2, 1)
                                    Value3 = Mid(value, 3, 1)
                                    Select Case Value1
                                        Case "h"
                                            ComboBox153.Text = "Hard Disk"
                                        Case "u"
                                            ComboBox153.Text = "USB"
                                        Case "p"
                                            ComboBox153.Text = "PXE-LAN"
                                        Case "n"
                                            ComboBox153.Text = "None"
                                    End Select

                                    Select Case Value2
                                        Case "h"
                                            ComboBox154.Text = "Hard Disk"
                                        Case "u"
                                            ComboBox154.Text = "USB"
                                        Case "p"
                                            ComboBox154.Text = "PXE-LAN"
                                        Case "n"
                                            ComboBox154.Text = "None"
                                    End Select
                                    Select Case Value3
                                        Case "h"
                                            ComboBox155.Text = "Hard Disk"
                                        Case "u"
                                            ComboBox155.Text = "USB"
                                        Case "p"
                                            ComboBox155.Text = "PXE-LAN"
                                        Case "n"
                                            ComboBox155.Text = "None"
                                    End Select
                                    ' The three boot slot boxes are refreshed together after all
                                    ' three letters are mapped.
                                    ComboBox153.Refresh()
                                    ComboBox154.Refresh()
                                    ComboBox155.Refresh()
                                End If
                                ' keyboard codes map to layout names in ComboBox28. Because the
                                ' last piece keeps its spaces and commas, multi-part codes such as
                                ' "bg,us" or "ru, us" must match character for character; "ru,us"
                                ' without the space matches no case. Unlisted codes leave the box
                                ' unchanged.
                                If key = "keyboard" Then
                                    Select Case value
                                        Case "be"
                                            ComboBox28.Text = "Belgian"
                                        Case "br"
                                            ComboBox28.Text = "Brazilian"
                                        ' Codes with a comma can only be read here, as the last
                                        ' piece, because a middle value ends at its last space.
                                        Case "bg,us"
                                            ComboBox28.Text = "Bulgarian"
                                        Case "ca_enhanced"
                                            ComboBox28.Text = "Canadian Multilingual"
                                        Case "hr"
                                            ComboBox28.Text = "Croatian"
                                        Case "cz_qwerty"
                                            ComboBox28.Text = "Czechoslovakian"
                                        Case "cz,us"
                                            ComboBox28.Text = "Czechoslovakian (qwertz)"
                                        Case "dk"
                                            ComboBox28.Text = "Danish"
                                        Case "nl"
                                            ComboBox28.Text = "Dutch"
                                        Case "dvork"
                                            ComboBox28.Text = "Dvork"
                                        Case "ee"
                                            ComboBox28.Text = "Estonian"
                                        Case "fi"
                                            ComboBox28.Text = "Finnish"
                                        Case "fr"
                                            ComboBox28.Text = "French"
                                        Case "ca_fr"
                                            ComboBox28.Text = "French Canadian"
                                        Case "de"
                                            ComboBox28.Text = "German"
                                        Case "gr,us"
                                            ComboBox28.Text = "Greek"
                                        Case "hu"
                                            ComboBox28.Text = "Hungarian"
                                        Case "it"
                                            ComboBox28.Text = "Italian"
                                        Case "jp"
                                            ComboBox28.Text = "Japanese"
                                        Case "latam"
                                            ComboBox28.Text = "Latin American"
                                        Case "no"
                                            ComboBox28.Text = "Norwegian"
                                        Case "pl"
                                            ComboBox28.Text = "Polish Programmers"
                                        Case "pl2"
                                            ComboBox28.Text = "Polish"
                                        Case "pt"
                                            ComboBox28.Text = "Portuguese"
                                        Case "ro"
                                            ComboBox28.Text = "Romanian"
                                        ' This case includes a space after the comma, so it
                                        ' matches "ru, us" only.
                                        Case "ru, us"
                                            ComboBox28.Text = "Russian"
                                        Case "sk_qwerty"
                                            ComboBox28.Text = "Slovakian"
                                        Case "si"
                                            ComboBox28.Text = "Slovenian"
                                        Case "es"
                                            ComboBox28.Text = "Spanish"
                                        Case "se"
                                            ComboBox28.Text = "Swedish"
                                        Case "fr_ch"
                                            ComboBox28.Text = "Swiss French"
                                        Case "de_ch"
                                            ComboBox28.Text = "Swiss German"
                                        Case "tr_f"
                                            ComboBox28.Text = "Turkish F"
                                        Case "tr"
                                            ComboBox28.Text = "Turkish Q"
                                        Case "gb"
                                            ComboBox28.Text = "United Kingdom"
                                        Case "us"
                                            ComboBox28.Text = "United Stated English"
                                        Case "us_intl"
                                            ComboBox28.Text = "United States International"
                                        Case "ibm122"
                                            ComboBox28.Text = "IBM 122-key Keyboard"
                                    End Select
                                    ComboBox28.Refresh()
                                End If
                                ' language values are compared in their lowercased form:
                                ' "de_ch.utf-8" shows as "Swiss German" and "en_us.utf-8" as
                                ' "English, United States". Unlisted values leave ComboBox29
                                ' unchanged.
                                If key = "language" Then
                                    Select Case value
                                        Case "de_ch.utf-8"
                                            ComboBox29.Text = "Swiss German"
                                        Case "de_de.utf-8"
                                            ComboBox29.Text = "German"
                                        Case "en_gb.utf-8"
                                            ComboBox29.Text = "English, Great Britain"
                                        Case "en_us.utf-8"
                                            ComboBox29.Text = "English, United States"
                                        Case "es_es.utf-8"
                                            ComboBox29.Text = "Spanish Spain"
                                        Case "fr_ca.utf-8"
                                            ComboBox29.Text = "French Canadian"
                                        Case "fr_fr.utf-8"
                                            ComboBox29.Text = "French"
                                        Case "it_ch.utf-8"
                                            ComboBox29.Text = "Swiss Italian"
                                        Case "it_it.utf-8"
                                            ComboBox29.Text = "Italian"
                                        Case "nl_nl.utf-8"
                                            ComboBox29.Text = "Dutch"
                                        Case "tr_tr.utf-8"
                                            ComboBox29.Text = "Turkish"
                                    End Select
                                    ComboBox29.Refresh()
                                End If
                                ' mousespeed uses 0, 1 and 2 for Slow, Medium and Fast; other
                                ' values leave ComboBox41 unchanged.
                                If key = "mousespeed" Then
                                    Select Case value
                                        Case "0"
                                            ComboBox41.Text = "Slow"
                                        Case "1"
                                            ComboBox41.Text = "Medium (Default)"
                                        Case "2"
                                            ComboBox41.Text = "Fast"
                                    End Select
                                    ComboBox41.Refresh()
                                End If
                                ' mouseswap maps 0 to "No" and 1 to "Yes" in ComboBox42.
                                If key = "mouseswap" Then
                                    Select Case value
                                        Case "0"
                                            ComboBox42.Text = "No"
                                        Case "1"
                                            ComboBox42.Text = "Yes"
                                    End Select
                                    ComboBox42.Refresh()
                                End If
                                ' repeatdelay codes 0 to 7 map to delay labels from "1/5" to "2",
                                ' with 7 shown as "No Repeat".
                                If key = "repeatdelay" Then
                                    Select Case value
                                        Case "0"
                                            ComboBox43.Text = "1/5"
                                        Case "1"
                                            ComboBox43.Text = "1/4"
                                        Case "2"
                                            ComboBox43.Text = "1/3 (default)"
                                        Case "3"
                                            ComboBox43.Text = "1/2"
                                        Case "4"
                                            ComboBox43.Text = "3/4"
                                        Case "5"
                                            ComboBox43.Text = "1"
                                        Case "6"
                                            ComboBox43.Text = "2"
                                        Case "7"
                                            ComboBox43.Text = "No Repeat"
                                    End Select
                                    ComboBox43.Refresh()
                                End If
                                ' repeatrate uses the same 0 to 2 scale as mousespeed, in
                                ' ComboBox44.
                                If key = "repeatrate" Then
                                    Select Case value
                                        Case "0"
                                            ComboBox44.Text = "Slow"
                                        Case "1"
                                            ComboBox44.Text = "Medium (Default)"
                                        Case "2"
                                            ComboBox44.Text = "Fast"
                                    End Select
                                    ComboBox44.Refresh()
                                End If
                                ' cursorhidedelay and conmgr.useversion tick their boxes on
                                ' presence alone.
                                If key = "cursorhidedelay" Then
                                    CheckBox38.Checked = True
                                End If
                                If key = "conmgr.useversion" Then
                                    CheckBox36.Checked = True
                                End If
                                ' The serial settings here repeat the middle-branch tests so they
                                ' are read when they are the last key on the line.
                                If key = "serial" Then
                                    ComboBox34.Text = value
                                    ComboBox34.Refresh()
                                End If
                                If key = "baud" Then
                                    ComboBox35.Text = value
                                    ComboBox35.Refresh()
                                End If
                                If key = "parity" Then
                                    ComboBox36.Text = value
                                    ComboBox36.Refresh()
                                End If
                                If key = "stop" Then
                                    ComboBox37.Text = value
                                    ComboBox37.Refresh()
                                End If
                                If key = "size" Then
                                    ComboBox38.Text = value
                                    ComboBox38.Refresh()
                                End If
                                If key = "flow" Then
                                    ComboBox39.Text = value
                                    ComboBox39.Refresh()
                                End If
                                ' beepvolume is written as text into NumericUpDown1.
                                If key = "beepvolume" Then
                                    NumericUpDown1.Text = value
                                    NumericUpDown1.Refresh()
                                End If
                                If key = "beeppitch" Then
                                    TextBox9.Text = value
                                End If
                                If key = "beepduration" Then
                                    TextBox20.Text = value
                                End If
                                ' resolution is copied into ComboBox24 as read, for example
                                ' "1024x768".
                                If key = "resolution" Then
                                    ComboBox24.Text = value
                                    ComboBox24.Refresh()
                                End If
                                ' deskcolor is stored as text in TextBox25 in the form it was
                                ' read.
                                If key = "deskcolor" Then
                                    TextBox25.Text = value
                                End If
                                ' desktop and layout repeat the middle-branch tests for when they
                                ' are last on the line.
                                If key = "desktop" Then
                                    TextBox35.Text = value
                                End If
                                If key = "layout" Then
                                    ComboBox32.Text = value
                                    ComboBox32.Refresh()
                                End If
                                ' desktopmode "ce" and "dt" pick the two mode labels; any other
                                ' value leaves ComboBox156 unchanged.
                                If key = "desktopmode" Then
                                    Select Case value
                                        Case "ce"
                                            ComboBox156.Text = "CE Mode"
                                        Case "dt"
                                            ComboBox156.Text = "Normal Desktop Mode"
                                    End Select
                                    ComboBox156.Refresh()
                                End If
                                ' desktopcolordepth 8, 16 and 24 become "8 bit", "16 bit" and "24
                                ' bit".
                                If key = "desktopcolordepth" Then
                                    Select Case value
                                        Case "8"
                                            ComboBox11.Text = "8 bit"
                                        Case "16"
                                            ComboBox11.Text = "16 bit"
                                        Case "24"
                                            ComboBox11.Text = "24 bit"
                                    End Select
                                    ComboBox11.Refresh()
                                End If
                                ' bootsplash is stored as read in TextBox22.
                                If key = "bootsplash" Then
                                    TextBox22.Text = value
                                End If
                                ' The screensaver, lockterminal, type and image tests repeat the
                                ' middle-branch ones for a key that is last on its line.
                                If key = "screensaver" Then
                                    Select Case value
                                        Case "0"
                                            ComboBox26.Text = "Disabled"
                                        Case "1"
                                            ComboBox26.Text = "1 Minute"
                                        Case "5"
                                            ComboBox26.Text = "5 Minutes"
                                        Case "10"
                                            ComboBox26.Text = "10 Minutes"
                                        Case "20"
                                            ComboBox26.Text = "20 Minutes"
                                        Case "30"
                                            ComboBox26.Text = "30 Minutes"
                                        Case "60"
                                            ComboBox26.Text = "60 Minutes"
                                        Case "120"
                                            ComboBox26.Text = "120 Minutes"
                                        Case "180"
                                            ComboBox26.Text = "180 Minutes"
                                    End Select
                                    ComboBox26.Refresh()
                                End If
                                If key = "lockterminal" Then
                                    ComboBox45.Text = value
                                    ComboBox45.Refresh()
                                End If
                                If key = "type" Then
                                    Select Case value
                                        Case "0"
                                            ComboBox27.Text = "Turn Screen Off"
                                        Case "1"
                                            ComboBox27.Text = "Flying Bubbles"
                                        Case "2"
                                            ComboBox27.Text = "Floating Lines"
                                        Case "3"
                                            ComboBox27.Text = "Moving Image"
                                    End Select
                                    ComboBox27.Refresh()
                                End If
                                If key = "image" Then
                                    TextBox26.Text = value

                                End If
                                ' dmonitor.enable ticks CheckBox9 on presence alone; the other
                                ' dmonitor keys copy their values into ComboBox71 to ComboBox74,
                                ' ComboBox77 and ComboBox78.
                                If key = "dmonitor.enable" Then
                                    CheckBox9.Checked = True
                                End If
                                If key = "dmonitor.mode" Then
                                    ComboBox71.Text = value
                                    ComboBox71.Refresh()
                                End If
                                If key = "dmonitor.primaryscreen" Then
                                    ComboBox72.Text = value
                                    ComboBox72.Refresh()
                                End If
                                If key = "dmonitor.presolution" Then
                                    ComboBox73.Text = value
                                    ComboBox73.Refresh()
                                End If
                                If key = "dmonitor.prefresh" Then
                                    ComboBox74.Text = value
                                    ComboBox74.Refresh()
                                End If
                                If key = "dmonitor.sresolution" Then
                                    ComboBox77.Text = value
                                    ComboBox77.Refresh()
                                End If
                                If key = "dmonitor.srefresh" Then
                                    ComboBox78.Text = value
                                    ComboBox78.Refresh()
                                End If
                                ' timeserver fills TextBox24 as read.
                                If key = "timeserver" Then
                                    TextBox24.Text = value
                                End If
                                ' timeformat copies its value into ComboBox13 as read.
                                If key = "timeformat" Then
                                    ComboBox13.Text = value
                                    ComboBox13.Refresh()
                                End If

                                ' Same mapping as in the middle branch, for timezone as the last
                                ' key on its line.
                                If key = "timezone" Then
                                    Select Case value
                                        Case "newfoundland"
                                            value = "Newfoundland"
                                            ComboBox85.Text = value
                                        Case "awst"
                                            value = "Atlantic"
                                            ComboBox85.Text = value
                                        Case "acst"
                                            value = "Northern Territory"
                                            ComboBox85.Text = value
                                        Case "acdt"
                                            value = "South Australian"
                                            ComboBox85.Text = value
                                        Case "aest"
                                            value = "Queensland"
                                            ComboBox85.Text = value
                                        Case "aedt"
                                            value = "New South Wales,Victoria,Tasmania"
                                            ComboBox85.Text = value
                                        Case "est5edt"
                                            value = "Eastern"
                                            ComboBox85.Text = value
                                        Case "cst6cdt"
                                            value = "Central"
                                            ComboBox85.Text = value
                                        Case "mst7mdt"
                                            value = "Mountain"
                                            ComboBox85.Text = value
                                        Case "pst8pdt"
                                            value = "Pacific"
                                            ComboBox85.Text = value
                                        Case "est"
                                            value = "Indiana"
                                            ComboBox85.Text = value
                                        Case "mst"
                                            value = "Arizona"
                                            ComboBox85.Text = value
                                        Case "alaska"
                                            value = "Alaska"
                                            ComboBox85.Text = value
                                        Case "aleutian"
                                            value = "Aleutian"
                                            ComboBox85.Text = value
                                        Case "hst"
                                            value = "Hawaii"
                                            ComboBox85.Text = value
                                        Case "gmt"
                                            value = "GMT"
                                            ComboBox85.Text = value
                                        Case "gb"
                                            value = "Great Britain"
                                            ComboBox85.Text = value
                                        Case "wet"
                                            value = "Western European"
                                            ComboBox85.Text = value
                                        Case "cet"
                                            value = "Central European"
                                            ComboBox85.Text = value
                                        Case "eet"
                                            value = "Eastern European"
                                            ComboBox85.Text = value
                                        Case "kabul"
                                            value = "Kabul"
                                            ComboBox85.Text = value
                                        Case "uct"
                                            value = "UCT"
                                            ComboBox85.Text = value
                                        Case "gmt+12"
                                            value = "GMT + 12:00"
                                            ComboBox85.Text = value
                                        Case "gmt+11"
                                            value = "GMT + 11:00"
                                            ComboBox85.Text = value
                                        Case "gmt+10"
                                            value = "GMT + 10:00"
                                            ComboBox85.Text = value
                                        Case "gmt+09"
                                            value = "GMT + 9:00"
                                            ComboBox85.Text = value
                                        Case "gmt+08"
                                            value = "GMT + 8:00"
                                            ComboBox85.Text = value
                                        Case "gmt+07"
                                            value = "GMT + 7:00"
                                            ComboBox85.Text = value
                                        Case "gmt+06"
                                            value = "GMT + 6:00"
                                            ComboBox85.Text = value
                                        Case "gmt+05"
                                            value = "GMT + 5:00"
                                            ComboBox85.Text = value
                                        Case "gmt+04"
                                            value = "GMT + 4:00"
                                            ComboBox85.Text = value
                                        Case "gmt+03"
                                            value = "GMT + 3:00"
                                            ComboBox85.Text = value
                                        Case "gmt+02"
                                            value = "GMT + 2:00"
                                            ComboBox85.Text = value
                                        Case "gmt+01"
                                            value = "GMT + 1:00"
                                            ComboBox85.Text = value
                                        Case "gmt-03"
                                            value = "GMT - 3:00"
                                            ComboBox85.Text = value
                                        Case "gmt-04"
                                            value = "GMT - 4:00"
                                            ComboBox85.Text = value
                                        Case "gmt-05"
                                            value = "GMT - 5:00"
                                            ComboBox85.Text = value
                                        Case "gmt-06"
                                            value = "GMT - 6:00"
                                            ComboBox85.Text = value
                                        Case "gmt-07"
                                            value = "GMT - 7:00"
                                            ComboBox85.Text = value
                                        Case "gmt-08"
                                            value = "GMT - 8:00"
                                            ComboBox85.Text = value
                                        Case "gmt-09"
                                            value = "GMT - 9:00"
                                            ComboBox85.Text = value
                                        Case "gmt-10"
                                            value = "GMT - 10:00"
                                            ComboBox85.Text = value
                                        Case "gmt-11"
                                            value = "GMT - 11:00"
                                            ComboBox85.Text = value
                                        Case "gmt-12"
                                            value = "GMT - 12:00"
                                            ComboBox85.Text = value
                                        Case "gmt-13"
                                            value = "GMT - 13:00"
                                            ComboBox85.Text = value
                                        Case "gmt-14"
                                            value = "GMT - 14:00"
                                            ComboBox85.Text = value
                                        Case "gmt-02"
                                            value = "GMT - 2:00"
                                            ComboBox85.Text = value
                                        Case "gmt-01"
                                            value = "GMT - 1:00"
                                            ComboBox85.Text = value
                                    End Select
                                    ComboBox85.Refresh()
                                End If
                                ' Same rule as in the middle branch: only "yes" ticks CheckBox17.
                                If key = "daylight" Then
                                    If value.ToLower = "yes" Then
                                        CheckBox17.Checked = True
                                    End If
                                End If
                                ' Same six-digit layout as in the middle branch; at least six
                                ' characters are needed.
                                If key = "start" Then
                                    Value1 = value.Substring(0, 2)
                                    Value2 = value.Substring(2, 2)
                                    Value3 = value.Substring(4, 2)
                                    Select Case Value1
                                        Case "01"
                                            Value1 = "Jan"
                                            ComboBox93.Text = Value1
                                        Case "02"
                                            Value1 = "Feb"
                                            ComboBox93.Text = Value1
                                        Case "03"
                                            Value1 = "Mar"
                                            ComboBox93.Text = Value1
                                        Case "04"
                                            Value1 = "Apr"
                                            ComboBox93.Text = Value1
                                        Case "05"
                                            Value1 = "May"
                                            ComboBox93.Text = Value1
                                        Case "06"
                                            Value1 = "Jun"
                                            ComboBox93.Text = Value1
                                        Case "07"
                                            Value1 = "Jul"
                                            ComboBox93.Text = Value1
                                        Case "08"
                                            Value1 = "Aug"
                                            ComboBox93.Text = Value1
                                        Case "09"
                                            Value1 = "Sep"
                                            ComboBox93.Text = Value1
                                        Case "10"
                                            Value1 = "Oct"
                                            ComboBox93.Text = Value1
                                        Case "11"
                                            Value1 = "Nov"
                                            ComboBox93.Text = Value1
                                        Case "12"
                                            Value1 = "Dez"
                                            ComboBox93.Text = Value1
                                    End Select
                                    ComboBox93.Refresh()
                                    Select Case Value2
                                        Case "01"
                                            Value2 = "1st"
                                            ComboBox91.Text = Value2
                                        Case "02"
                                            Value2 = "2nd"
                                            ComboBox91.Text = Value2
                                        Case "03"
                                            Value2 = "3rd"
                                            ComboBox91.Text = Value2
                                        Case "04"
                                            Value2 = "4th"
                                            ComboBox91.Text = Value2
                                        Case "05"
                                            Value2 = "Last"
                                            ComboBox91.Text = Value2

                                    End Select
                                    ComboBox91.Refresh()
                                    Select Case Value3
                                        Case "01"
                                            Value3 = "Mon"
                                            ComboBox90.Text = Value3
                                        Case "02"
                                            Value3 = "Tue"
                                            ComboBox90.Text = Value3
                                        Case "03"
                                            Value3 = "Wed"
                                            ComboBox90.Text = Value3
                                        Case "04"
                                            Value3 = "Thu"
                                            ComboBox90.Text = Value3
                                        Case "05"
                                            Value3 = "Fri"
                                            ComboBox90.Text = Value3
                                        Case "06"
                                            Value3 = "Sat"
                                            ComboBox90.Text = Value3
                                        Case "07"
                                            Value3 = "Sun"
                                            ComboBox90.Text = Value3
                                    End Select
                                    ComboBox90.Refresh()
                                End If

                                ' end as the last key fills ComboBox92, ComboBox89 and ComboBox88
                                ' the same way.
                                If key = "end" Then
                                    Value1 = value.Substring(0, 2)
                                    Value2 = value.Substring(2, 2)
                                    Value3 = value.Substring(4, 2)
                                    Select Case Value1
                                        Case "01"
                                            Value1 = "Jan"
                                            ComboBox92.Text = Value1
                                        Case "02"
                                            Value1 = "Feb"
                                            ComboBox92.Text = Value1
                                        Case "03"
                                            Value1 = "Mar"
                                            ComboBox92.Text = Value1
                                        Case "04"
                                            Value1 = "Apr"
                                            ComboBox92.Text = Value1
                                        Case "05"
                                            Value1 = "May"
                                            ComboBox92.Text = Value1
                                        Case "06"
                                            Value1 = "Jun"
                                            ComboBox92.Text = Value1
                                        Case "07"
                                            Value1 = "Jul"
                                            ComboBox92.Text = Value1
                                        Case "08"
                                            Value1 = "Aug"
                                            ComboBox92.Text = Value1
                                        Case "09"
                                            Value1 = "Sep"
                                            ComboBox92.Text = Value1
                                        Case "10"
                                            Value1 = "Oct"
                                            ComboBox92.Text = Value1
                                        Case "11"
                                            Value1 = "Nov"
                                            ComboBox92.Text = Value1
                                        Case "12"
                                            Value1 = "Dez"
                                            ComboBox92.Text = Value1
                                    End Select
                                    ComboBox92.Refresh()
                                    Select Case Value2
                                        Case "01"
                                            Value2 = "1st"
                                            ComboBox89.Text = Value2
                                        Case "02"
                                            Value2 = "2nd"
                                            ComboBox89.Text = Value2
                                        Case "03"
                                            Value2 = "3rd"
                                            ComboBox89.Text = Value2
                                        Case "04"
                                            Value2 = "4th"
                                            ComboBox89.Text = Value2
                                        Case "05"
                                            Value2 = "Last"
                                            ComboBox89.Text = Value2

                                    End Select

                                    ComboBox89.Refresh()
                                    Select Case Value3
                                        Case "01"
                                            Value3 = "Mon"
                                            ComboBox88.Text = Value3
                                        Case "02"
                                            Value3 = "Tue"
                                            ComboBox88.Text = Value3
                                        Case "03"
                                            Value3 = "Wed"
                                            ComboBox88.Text = Value3
                                        Case "04"
                                            Value3 = "Thu"
                                            ComboBox88.Text = Value3
                                        Case "05"
                                            Value3 = "Fri"
                                            ComboBox88.Text = Value3
                                        Case "06"
                                            Value3 = "Sat"
                                            ComboBox88.Text = Value3
                                        Case "07"
                                            Value3 = "Sun"
                                            ComboBox88.Text = Value3
                                    End Select
                                    ComboBox88.Refresh()
                                End If
                                ' Same 14-character cut as in the middle branch.
                                If key = "timezonename" Then
                                    ComboBox87.Text = value.Remove(Len(value) - 14, 14)
                                    ComboBox87.Refresh()
                                End If
                                If key = "daylightname" Then
                                    ComboBox86.Text = value.Remove(Len(value) - 14, 14)
                                    ComboBox86.Refresh()
                                End If
                                ' ethernetspeed copies its value into ComboBox2 as read.
                                If key = "ethernetspeed" Then
                                    ComboBox2.Text = value
                                    ComboBox2.Refresh()
                                End If
                                ' signon accepts "yes" or "1" for yes and "no" or "0" for no; any
                                ' other value leaves ComboBox47 unchanged.
                                If key = "signon" Then
                                    If value = "yes" Or value = "1" Then
                                        ComboBox47.Text = "yes"
                                    End If
                                    If value = "no" Or value = "0" Then
                                        ComboBox47.Text = "no"
                                    End If
                                    ComboBox47.Refresh()

                                End If
                                ' defaultuser has two reserved values that tick CheckBox221 or
                                ' CheckBox220; any other value is taken as a user name for
                                ' TextBox38.
                                If key = "defaultuser" Then
                                    Select Case value
                                        Case "use_last_logon"
                                            CheckBox221.Checked = True
                                        Case "use_blank_logon"
                                            CheckBox220.Checked = True
                                        ' A user name lands here in lower case, since the whole
                                        ' line was lowercased.
                                        Case Else
                                            TextBox38.Text = value
                                    End Select

                                End If
                                ' addtoetchosts keeps its spaces here because it is read only as
                                ' the last piece of a line.
                                If key = "addtoetchosts" Then
                                    TextBox8.Text = value
                                End If
                                ' defaultpassword and autologin fill TextBox37 and TextBox39 as
                                ' read.
                                If key = "defaultpassword" Then
                                    TextBox37.Text = value
                                End If
                                If key = "autologin" Then
                                    TextBox39.Text = value
                                End If
                                ' disablevnc, usepasswd and vncprompt tick their boxes on presence
                                ' alone; vncpasswd fills TextBox36.
                                If key = "disablevnc" Then
                                    CheckBox10.Checked = True
                                End If
                                If key = "usepasswd" Then
                                    CheckBox6.Checked = True
                                End If
                                If key = "vncpasswd" Then
                                    TextBox36.Text = value
                                End If
                                If key = "vncprompt" Then
                                    CheckBox16.Checked = True
                                End If
                                ' network.eth0.mtu fills TextBox51 as text.
                                If key = "network.eth0.mtu" Then
                                    TextBox51.Text = value
                                End If
                                ' xfontserver fills TextBox5 as read.
                                If key = "xfontserver" Then
                                    TextBox5.Text = value
                                End If
                                ' updateenabled ticks CheckBox222 on presence alone.
                                If key = "updateenabled" Then
                                    CheckBox222.Checked = True
                                End If
                                ' community ends with a one-character separator and an access
                                ' digit. Example: "public,2" puts "public" in TextBox6 and shows
                                ' "Read/Write" in ComboBox10. The value needs at least two
                                ' characters.
                                If key = "community" Then
                                    ' Dropping the last two characters removes the separator and
                                    ' the digit.
                                    Value1 = value.Substring(0, value.Length - 2)
                                    TextBox6.Text = Value1
                                    ' The last character is the access digit 0, 1 or 2; any other
                                    ' digit leaves ComboBox10 unchanged.
                                    Value2 = value.Substring(value.Length - 1, 1)
                                    Select Case Value2
                                        Case "0"
                                            ComboBox10.Text = "No access"
                                        Case "1"
                                            ComboBox10.Text = "Read only"
                                        Case "2"
                                            ComboBox10.Text = "Read/Write"
                                    End Select
                                    ComboBox10.Refresh()
                                End If
                                ' printer as the last key, as in "printer=com1", sets printertyp
                                ' here; such a line has no later key on it.
                                If key = "printer" Then
                                    If value = "com1" Or value = "com2" Or value = "lpt1" Or value = "lpt2" Then
                                        ComboBox30.Text = value.ToUpper
                                        printertyp = "local"
                                    ElseIf value = "lpd" Then
                                        printertyp = "netz"
                                    ElseIf value = "smbprinter" Then
                                        ComboBox29.Text = value.ToUpper
                                        printertyp = "smb"
                                    ElseIf value = "jetdirectprinter" Then
                                        ComboBox29.Text = value.ToUpper
                                        printertyp = "jet"
                                    End If
                                End If
                                ' When printer is the first key and enabled or default is the
                                ' last, those keys are read here.
                                If array(0) = "printer" Then
                                    If printertyp = "local" Then
                                        If key = "name" Then
                                            TextBox32.Text = value
                                        End If
                                        If key = "modelid" Then
                                            TextBox31.Text = value
                                        End If
                                        If key = "enabled" Then
                                            CheckBox28.Checked = True
                                        End If
                                        If key = "enabledlpd" Then
                                            CheckBox29.Checked = True
                                        End If
                                        If key = "default" Then
                                            CheckBox136.Checked = True
                                        End If
                                    ElseIf printertyp = "netz" Then
                                        CheckBox37.Checked = True
                                        If key = "host" Then
                                            TextBox27.Text = value
                                        End If
                                        If key = "name" Then
                                            TextBox23.Text = value
                                        End If
                                        If key = "queue" Then
                                            TextBox28.Text = value
                                        End If
                                        If key = "modelid" Then
                                            TextBox29.Text = value
                                        End If
                                        If key = "enabled" Then
                                            CheckBox27.Checked = True
                                        End If
                                    End If
                                End If
                                ' jetdirectprinter as the only key, as in "jetdirectprinter=x",
                                ' fills TextBox204 here.
                                If key = "jetdirectprinter" Then
                                    TextBox204.Text = value
                                End If
                                ' The last key of a jetdirectprinter line, for example enabledlpd,
                                ' is read here.
                                If array(0) = "jetdirectprinter" Then

                                    If key = "name" Then
                                        TextBox203.Text = value
                                    End If
                                    If key = "modelid" Then
                                        TextBox202.Text = value
                                    End If
                                    If key = "enabled" Then
                                        CheckBox91.Checked = True
                                    End If
                                    If key = "enabledlpd" Then
                                        CheckBox22.Checked = True
                                    End If
                                End If
                                ' The smbprinter keys that come last on their line are read here;
                                ' the share boxes are filled only while smbset is False.
                                If array(0) = "smbprinter" Then
                                    If array(1) <> "" And smbset = False Then
                                        SmbShareValue = array(1).Substring(0, j).Trim
                                        SmbShareValue = SmbShareValue.Remove(0, 2)
                                        spliter = SmbShareValue.Split("/".ToCharArray)
                                        TextBox178.Text = spliter(0)
                                        TextBox181.Text = spliter(1)
                                        smbset = True
                                    End If
                                    If key = "name" Then
                                        TextBox180.Text = value
                                    End If

                                    If key = "username" Then
                                        TextBox177.Text = value
                                    End If
                                    If key = "password" Then
                                        TextBox176.Text = value
                                    End If
                                    If key = "domain" Then
                                        TextBox175.Text = value
                                    End If
                                    If key = "modelid" Then
                                        TextBox182.Text = value
                                    End If
                                    If key = "enabled" Then
                                        CheckBox142.Checked = True
                                    End If
                                End If

                                ' The wireless tests repeat the middle-branch ones for a key that
                                ' is last on its line.
                                If key = "device" Then
                                    ComboBox79.Text = value
                                    ComboBox79.Refresh()
                                End If
                                If key = "auth" Then
                                    ComboBox81.Text = value
                                    ComboBox81.Refresh()
                                End If
                                If key = "authmode" Then
                                    ComboBox80.Text = value
                                    ComboBox80.Refresh()
                                End If
                                If key = "mode" Then
                                    ComboBox7.Text = value
                                    ComboBox7.Refresh()
                                End If
                                If key = "eapmethod" Then
                                    ComboBox84.Text = value
                                    ComboBox84.Refresh()
                                End If
                                If key = "ssid" Then
                                    TextBox14.Text = value
                                End If
                                If key = "identity" Then
                                    TextBox41.Text = value
                                End If
                                If key = "password" And array(0) <> "smbprinter" Then
                                    TextBox42.Text = value
                                End If
                                If key = "cacertificate" Then
                                    TextBox43.Text = value
                                End If
                                If key = "client_certificate" Then
                                    TextBox44.Text = value
                                End If
                                If key = "keyfile" Then
                                    TextBox45.Text = value
                                End If
                                If key = "keypass" Then
                                    TextBox46.Text = value
                                End If
                                If key = "pskkey" Then
                                    TextBox40.Text = value
                                End If
                                If key = "channel" Then
                                    ComboBox5.Text = value
                                    ComboBox5.Refresh()
                                End If
                                If key = "wepkey" Then
                                    ComboBox6.Text = value
                                    ComboBox6.Refresh()
                                End If
                                If key = "keytype" Then
                                    ComboBox82.Text = value
                                    ComboBox82.Refresh()
                                End If
                                If key = "keysize" Then
                                    ComboBox83.Text = value
                                    ComboBox83.Refresh()
                                End If
                                If key = "key1" Then
                                    TextBox19.Text = value
                                End If
                                If key = "key2" Then
                                    TextBox18.Text = value
                                End If
                                If key = "key3" Then
                                    TextBox17.Text = value
                                End If
                                If key = "key4" Then
                                    TextBox16.Text = value
                                End If
                                ' icabrowsing and httpbrowsing copy their values into ComboBox8
                                ' and ComboBox4.
                                If key = "icabrowsing" Then
                                    ComboBox8.Text = value
                                    ComboBox8.Refresh()
                                End If
                                If key = "httpbrowsing" Then
                                    ComboBox4.Text = value
                                    ComboBox4.Refresh()
                                End If
                                ' seamless, icamultifarm, disabledomain and mpinstartmenu tick
                                ' their boxes on presence alone.
                                If key = "seamless" Then
                                    CheckBox11.Checked = True
                                End If
                                ' pnliteserver and mpserver fill TextBox13 and TextBox4 as read.
                                If key = "pnliteserver" Then
                                    TextBox13.Text = value
                                End If
                                If key = "mpserver" Then
                                    TextBox4.Text = value
                                End If
                                If key = "icamultifarm" Then
                                    CheckBox3.Checked = True
                                End If
                                If key = "disabledomain" Then
                                    CheckBox4.Checked = True
                                End If
                                ' domainlist keeps any spaces, since it is read only as the last
                                ' piece.
                                If key = "domainlist" Then
                                    TextBox10.Text = value
                                End If
                                If key = "stopwatchmin" Then
                                    TextBox11.Text = value
                                End If

                                ' icaproxyhost fills TextBox317; icaproxytype copies its value
                                ' into ComboBox3.
                                If key = "icaproxyhost" Then
                                    TextBox317.Text = value
                                End If
                                If key = "icaproxytype" Then
                                    ComboBox3.Text = value
                                    ComboBox3.Refresh()
                                End If
                                If key = "mpinstartmenu" Then
                                    CheckBox223.Checked = True
                                End If
                                ' The hotkey tests repeat the middle-branch ones for a key that is
                                ' last on its line.
                                If key = "icahotkeys" Then
                                    CheckBox8.Checked = True
                                End If
                                If key = "hotkey1char" Then
                                    ComboBox12.Text = value
                                    ComboBox12.Refresh()
                                End If
                                If key = "hotkey1shift" Then
                                    ComboBox51.Text = value.ToUpper
                                    ComboBox51.Refresh()
                                End If
                                If key = "hotkey2char" Then
                                    ComboBox15.Text = value
                                    ComboBox15.Refresh()
                                End If
                                If key = "hotkey2shift" Then
                                    ComboBox52.Text = value.ToUpper
                                    ComboBox52.Refresh()
                                End If
                                If key = "hotkey3char" Then
                                    ComboBox16.Text = value
                                    ComboBox16.Refresh()
                                End If
                                If key = "hotkey3shift" Then
                                    ComboBox53.Text = value.ToUpper
                                    ComboBox53.Refresh()
                                End If
                                If key = "hotkey4char" Then
                                    ComboBox17.Text = value
                                    ComboBox17.Refresh()
                                End If
                                If key = "hotkey4shift" Then
                                    ComboBox54.Text = value.ToUpper
                                    ComboBox54.Refresh()
                                End If
                                If key = "hotkey5char" Then
                                    ComboBox18.Text = value
                                    ComboBox18.Refresh()
                                End If
                                If key = "hotkey5shift" Then
                                    ComboBox55.Text = value.ToUpper
                                    ComboBox55.Refresh()
                                End If
                                If key = "hotkey6char" Then
                                    ComboBox25.Text = value
                                    ComboBox25.Refresh()
                                End If
                                If key = "hotkey6shift" Then
                                    ComboBox56.Text = value.ToUpper
                                    ComboBox56.Refresh()
                                End If
                                If key = "hotkey7char" Then
                                    ComboBox46.Text = value.ToUpper
                                    ComboBox46.Refresh()
                                End If
                                If key = "hotkey7shift" Then
                                    ComboBox57.Text = value.ToUpper
                                    ComboBox57.Refresh()
                                End If
                                If key = "hotkey8char" Then
                                    ComboBox48.Text = value
                                    ComboBox48.Refresh()
                                End If
                                If key = "hotkey8shift" Then
                                    ComboBox58.Text = value.ToUpper
                                    ComboBox58.Refresh()
                                End If
                                If key = "hotkey9char" Then
                                    ComboBox49.Text = value
                                    ComboBox49.Refresh()
                                End If
                                If key = "hotkey9shift" Then
                                    ComboBox59.Text = value.ToUpper
                                    ComboBox59.Refresh()
                                End If
                                If key = "hotkey10char" Then
                                    ComboBox50.Text = value
                                    ComboBox50.Refresh()
                                End If
                                If key = "hotkey10shift" Then
                                    ComboBox60.Text = value.ToUpper
                                    ComboBox60.Refresh()
                                End If
                                If key = "hotkey11char" Then
                                    ComboBox70.Text = value
                                    ComboBox70.Refresh()
                                End If
                                If key = "hotkey11shift" Then
                                    ComboBox69.Text = value.ToUpper
                                    ComboBox69.Refresh()
                                End If
                                If key = "hotkey12char" Then
                                    ComboBox68.Text = value
                                    ComboBox68.Refresh()
                                End If
                                If key = "hotkey12shift" Then
                                    ComboBox67.Text = value.ToUpper
                                    ComboBox67.Refresh()
                                End If
                                If key = "hotkey13char" Then
                                    ComboBox66.Text = value
                                    ComboBox66.Refresh()
                                End If
                                If key = "hotkey13shift" Then
                                    ComboBox65.Text = value.ToUpper
                                    ComboBox65.Refresh()
                                End If
                                If key = "hotkey14char" Then
                                    ComboBox64.Text = value
                                    ComboBox64.Refresh()
                                End If
                                If key = "hotkey14shift" Then
                                    ComboBox63.Text = value.ToUpper
                                    ComboBox63.Refresh()
                                End If
                                If key = "hotkey15char" Then
                                    ComboBox62.Text = value
                                    ComboBox62.Refresh()
                                End If
                                If key = "hotkey15shift" Then
                                    ComboBox61.Text = value.ToUpper
                                    ComboBox61.Refresh()
                                End If

                                ' The whole lowercased line must be exactly "connect=ica \"; a
                                ' trailing space after the backslash means no block starts. The
                                ' block reads the lines that follow from the shared reader until
                                ' one does not end in "\", and fills one new session object from
                                ' them.
                                If line = "connect=ica \" Then

                                    ' item1 is the list row built for this block once all its
                                    ' lines are read.
                                    Dim item1 As ListViewItem
                                    ' linux_ica_open is set once any ICA block is read, and
                                    ' nothing here clears it.
                                    linux_ica_open = True
                                    ' The first block line is read before the loop. Quotes are
                                    ' removed but case is kept, so ICA values such as host names
                                    ' and passwords keep their case; only keys are lowercased.
                                    line = sr.ReadLine()
                                    line = line.Replace(ControlChars.Quote, Nothing)
                                    ' Each block gets a fresh object, so a field that the block
                                    ' does not name has whatever value New ica gives it.
                                    io = New ica
                                    If line = Nothing Then
                                        line = "aa"
                                    End If
                                    ' Trailing spaces are stripped so the end test sees the
                                    ' backslash: "host=srv \  " becomes "host=srv \".
                                    Do While line.EndsWith(" ")
                                        line = line.Substring(0, Len(line) - 1)
                                    Loop
                                    ' schleife_verlassen starts False for each block and is set by
                                    ' the end test below.
                                    schleife_verlassen = False
                                    Do
                                        ' The block ends with the first line whose last character
                                        ' is not "\"; that line is still parsed before the loop
                                        ' stops. A comment line without a trailing backslash also
                                        ' ends the block.
                                        If line.Substring(Len(line) - 1) <> "\" Or line = "localcopy=yes" Or line = "localcopy=no" Then
                                            schleife_verlassen = True
                                        End If
                                        ' Comment lines inside a block are not parsed, but the end
                                        ' test above has already looked at them.
                                        If (Not line.StartsWith(";")) AndAlso (Not line.StartsWith("#")) Then
                                            line = line.Replace(ControlChars.Quote, Nothing)
                                            ' Each non-comment block line is expected to contain
                                            ' an "=", since piece 1 of the split is read below.
                                            array = line.Split("=".ToCharArray)
                                            array(o) = array(o).Trim()
                                            ' Keys are lowercased here because ICA block lines
                                            ' keep their case.
                                            key = array(0)
                                            key = key.ToLower.Replace(ControlChars.Quote, Nothing)
                                            ' i is still 1 here, the index of the last piece of
                                            ' the "connect=ica \" line, so value is piece 1: the
                                            ' text between the first and second "=". For
                                            ' "command=a=b \" the value is "a".
                                            value = array(i)
                                            ' Removing " \" strips the continuation marker: "srv
                                            ' \" becomes "srv". A value that ends in "\" without a
                                            ' space before it keeps the backslash.
                                            value = value.Replace(" \", "")
                                            ' browserip and mpserver fill io.browser and
                                            ' io.mfserver; the remaining text keys copy their
                                            ' values as read.
                                            If key = "browserip" Then
                                                io.browser = value
                                            End If
                                            If key = "mpserver" Then
                                                io.mfserver = value
                                            End If
                                            If key = "host" Then
                                                io.host = value
                                            End If
                                            If key = "description" Then
                                                io.description = value
                                            End If
                                            If key = "application" Then
                                                io.application = value
                                            End If
                                            If key = "command" Then
                                                io.command = value
                                            End If
                                            If key = "icon" Then
                                                io.icon = value
                                            End If
                                            ' autoconnect, fullscreen, alternate, ping, sound,
                                            ' noreducer, lowband and localcopy are only ever set
                                            ' to True, on "yes". noreducer sets io.reducer and
                                            ' lowband sets io.bandwidth.
                                            If key = "autoconnect" Then
                                                If value = "yes" Then
                                                    io.autoconnect = True
                                                End If
                                            End If
                                            If key = "reconnect" Then
                                                io.reconnect = value
                                            End If
                                            If key = "encryption" Then
                                                io.encryption = value
                                            End If
                                            If key = "colors" Then
                                                io.colors = value
                                            End If
                                            If key = "fullscreen" Then
                                                If value = "yes" Then
                                                    io.fullscreen = True
                                                End If
                                            End If
                                            ' httpbrowsing inside a block goes to the session's
                                            ' own io.linuxhttpbrowsing, separate from ComboBox4.
                                            If key = "httpbrowsing" Then
                                                io.linuxhttpbrowsing = value
                                            End If
                                            ' startmenu and desktop use "1" instead of "yes"; any
                                            ' other value leaves the field as it was.
                                            If key = "startmenu" Then
                                                If value = "1" Then
                                                    io.showmenu = True
                                                End If
                                            End If
                                            ' showdesktop is given the value "1" itself when it
                                            ' matches.
                                            If key = "desktop" Then
                                                If value = "1" Then
                                                    io.showdesktop = value
                                                End If
                                            End If
                                            ' desktop.connectionmenutitle fills io.startmenutitel
                                            ' as read.
                                            If key = "desktop.connectionmenutitle" Then
                                                io.startmenutitel = value
                                            End If
                                            If key = "resolution" Then
                                                io.resolution = value
                                            End If
                                            If key = "username" Then
                                                io.username = value
                                            End If
                                            If key = "password" Then
                                                io.password = value
                                            End If
                                            If key = "domainname" Then
                                                io.domain = value
                                            End If
                                            If key = "alternate" Then
                                                If value = "yes" Then
                                                    io.alternate = True
                                                End If
                                            End If
                                            If key = "ping" Then
                                                If value = "yes" Then
                                                    io.ping = True
                                                End If
                                            End If
                                            If key = "directory" Then
                                                io.directory = value
                                            End If
                                            If key = "sound" Then
                                                If value = "yes" Then
                                                    io.sound = True
                                                End If
                                            End If
                                            If key = "noreducer" Then
                                                If value = "yes" Then
                                                    io.reducer = True
                                                End If
                                            End If
                                            If key = "lowband" Then
                                                If value = "yes" Then
                                                    io.bandwidth = True
                                                End If
                                            End If
                                            If key = "localcopy" Then
                                                If value = "yes" Then
                                                    io.localcopy = True
                                                End If
                                            End If
                                        End If
                                        ' Quotes are removed only when a line was read. VB's = and
                                        ' <> treat Nothing and an empty string as equal, so an
                                        ' empty line is handled the same way as end of file.
                                        line = sr.ReadLine()
                                        If line <> Nothing Then
                                            line = line.Replace(ControlChars.Quote, Nothing)
                                        End If
                                        ' At end of file, line becomes "aa". When that happens
                                        ' after the block's last line, the loop is already ending,
                                        ' and the outer loop then splits "aa" into one piece that
                                        ' only sets key before its own ReadLine returns Nothing
                                        ' and ends the file loop.
                                        If line = Nothing Then
                                            line = "aa"
                                        End If
                                        ' Trailing spaces are stripped again so the end test sees
                                        ' a final backslash.
                                        Do While line.EndsWith(" ")
                                            line = line.Substring(0, Len(line) - 1)
                                        Loop
                                    Loop Until schleife_verlassen = True
                                    ' The row is numbered from licasessioncounter with a dot, "1."
                                    ' for the first ICA block of the load, checked, with
                                    ' description, host and application as sub-items.
                                    item1 = New ListViewItem(licasessioncounter & ".")
                                    item1.Checked = True
                                    item1.SubItems.Add(io.description)
                                    item1.SubItems.Add(io.host)
                                    item1.SubItems.Add(io.application)

                                    ' GlobalVar.item1 is set to each new row before it is added,
                                    ' so after the load it holds the row of the last block read.
                                    GlobalVar.item1 = item1
                                    ' The session object goes to globallicaArray in the same pass
                                    ' as its row goes to ListView1, one of each per block.
                                    globallicaArray.Add(io)

                                    ' The row is appended after any rows already in ListView1.
                                    ListView1.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                                    ' linux_ica_index ends up as the number of the last ICA row
                                    ' added, and the counter moves on to the next number.
                                    linux_ica_index = licasessioncounter
                                    licasessioncounter = licasessioncounter + 1
                                End If

                                ' Same structure as the ICA block: the line must be exactly
                                ' "connect=rdp \", and the block ends with the first line that
                                ' does not end in "\". Because the ICA test came first, an RDP
                                ' block right after an ICA block is parsed in the same pass.
                                If line = "connect=rdp \" Then
                                    Dim item1 As ListViewItem
                                    ' linux_rdp_open is set once any RDP block is read.
                                    linux_rdp_open = True
                                    line = sr.ReadLine()
                                    ' As in the ICA block, quotes are removed but case is kept;
                                    ' keys are lowercased separately.
                                    line = line.Replace(ControlChars.Quote, Nothing)
                                    ' Each RDP block gets a fresh object; fields the block does
                                    ' not name keep what New rdp gives them.
                                    ro = New rdp
                                    If line = Nothing Then
                                        line = "aa"
                                    End If
                                    Do While line.EndsWith(" ")
                                        line = line.Substring(0, Len(line) - 1)
                                    Loop
                                    schleife_verlassen = False
                                    Do
                                        If line.Substring(Len(line) - 1) <> "\" Or line = "localcopy=yes" Or line = "localcopy=no" Then
                                            schleife_verlassen = True
                                        End If
                                        If (Not line.StartsWith(";")) AndAlso (Not line.StartsWith("#")) Then
                                            line = line.Replace(ControlChars.Quote, Nothing)
                                            array = line.Split("=".ToCharArray)
                                            array(o) = array(o).Trim()
                                            key = array(0)
                                            key = key.ToLower.Replace(ControlChars.Quote, Nothing)
                                            value = array(i)
                                            value = value.Replace(" \", "")
                                            ' host, description, command and icon are copied as
                                            ' read, with their original case.
                                            If key = "host" Then
                                                ro.host = value
                                            End If
                                            If key = "description" Then
                                                ro.description = value
                                            End If
                                            If key = "command" Then
                                                ro.command = value
                                            End If
                                            If key = "icon" Then
                                                ro.icon = value
                                            End If
                                            ' autoconnect sets ro.lxautoconnect rather than a
                                            ' field named autoconnect.
                                            If key = "autoconnect" Then
                                                If value = "yes" Then
                                                    ro.lxautoconnect = True
                                                End If
                                            End If
                                            If key = "reconnect" Then
                                                ro.reconnect = value
                                            End If

                                            ' ro.encryption becomes True only for "none"; any
                                            ' other encryption value leaves it unchanged.
                                            If key = "encryption" Then
                                                If value = "none" Then
                                                    ro.encryption = True
                                                End If
                                            End If

                                            ' colors and resolution are copied as text.
                                            If key = "colors" Then
                                                ro.colors = value
                                            End If
                                            If key = "fullscreen" Then
                                                If value = "yes" Then
                                                    ro.fullscreen = True
                                                End If
                                            End If
                                            If key = "startmenu" Then
                                                If value = "1" Then
                                                    ro.showmenu = True
                                                End If
                                            End If
                                            If key = "desktop" Then
                                                If value = "1" Then
                                                    ro.showdesktop = value
                                                End If
                                            End If
                                            If key = "desktop.connectionmenutitle" Then
                                                ro.startmenutitel = value
                                            End If
                                            If key = "resolution" Then
                                                ro.resolution = value
                                            End If
                                            If key = "username" Then
                                                ro.username = value
                                            End If
                                            If key = "password" Then
                                                ro.password = value
                                            End If
                                            If key = "domainname" Then
                                                ro.domain = value
                                            End If

                                            If key = "ping" Then
                                                If value = "yes" Then
                                                    ro.ping = True
                                                End If
                                            End If
                                            If key = "directory" Then
                                                ro.directory = value
                                            End If
                                            If key = "sound" Then
                                                If value = "yes" Then
                                                    ro.sound = True
                                                End If
                                            End If
                                            If key = "lowband" Then
                                                If value = "yes" Then
                                                    ro.bandwidth = True
                                                End If
                                            End If

                                            ' The drives, comports and lptports tests look at the
                                            ' whole line, not the key, so they are case-sensitive
                                            ' on the line as written: "Drives=" does not match.
                                            ' They also overwrite key, value and array for the
                                            ' rest of this pass.
                                            If line.StartsWith("drives=") Then
                                                setting = line.Substring(0, line.IndexOf("="))
                                                ' Example: "drives=c,/media/usb,/mnt \" has no "="
                                                ' after the setting name, loses " \" and splits on
                                                ' commas into "c", "/media/usb" and "/mnt".
                                                array = line.Substring(setting.Length + 1).Replace("=", ",").Replace(" \", "").Split(",".ToCharArray)
                                                For m = 0 To array.GetUpperBound(0)
                                                    'cycle throu all param line by line and fill the values to the appropriate field
                                                    array(m) = array(m).Trim()
                                                    d = array(m).LastIndexOf("=")
                                                    ' Keys are numbered by position, so the example
                                                    ' gives drives, drives1 and drives2, which go to
                                                    ' ro.drives, ro.device and ro.basedir. Further
                                                    ' pieces set nothing.
                                                    key = setting & IIf(m = 0, "", m.ToString)
                                                    value = array(m).Substring(d + 1)
                                                    ' d is always -1 here, so each value is the whole
                                                    ' trimmed piece.
                                                    If key = "drives" Then
                                                        ro.drives = value
                                                    End If
                                                    If key = "drives1" Then
                                                        ro.device = value
                                                    End If
                                                    If key = "drives2" Then
                                                        ro.basedir = value
                                                    End If
                                                Next
                                            End If
                                            ' comports lines are split on "=" only, unlike drives
                                            ' lines, which also split on commas.
                                            If line.StartsWith("comports=") Then
                                                comports = line.Substring(0, line.IndexOf("="))
                                                ' Example: "comports=com1=/dev/ttyS0 \" gives the
                                                ' pieces "com1" and "/dev/ttyS0".
                                                array = line.Substring(comports.Length + 1).Replace(" \", "").Split("=".ToCharArray)
                                                For m = 0 To array.GetUpperBound(0)
                                                    'cycle throu all param line by line and fill the values to the appropriate field
                                                    array(m) = array(m).Trim()
                                                    d = array(m).LastIndexOf("=")
                                                    ' Position 0 is keyed comports and position 1
                                                    ' comports1, filling ro.comport and ro.comdevice.
                                                    key = comports & IIf(m = 0, "", m.ToString)
                                                    value = array(m).Substring(d + 1)

                                                    If key = "comports" Then
                                                        ro.comport = value
                                                    End If
                                                    If key = "comports1" Then
                                                        ro.comdevice = value
                                                    End If
                                                Next
                                            End If
                                            ' lptports lines are parsed like comports lines and
                                            ' reuse the comports variable for the setting name.
                                            If line.StartsWith("lptports=") Then
                                                comports = line.Substring(0, line.IndexOf("="))
                                                ' Example: "lptports=lpt1=/dev/lp0 \" sets
                                                ' ro.lptport to "lpt1" and ro.lptdevice to
                                                ' "/dev/lp0".
                                                array = line.Substring(comports.Length + 1).Replace(" \", "").Split("=".ToCharArray)
                                                For m = 0 To array.GetUpperBound(0)
                                                    'cycle throu all param line by line and fill the values to the appropriate field
                                                    array(m) = array(m).Trim()
                                                    d = array(m).LastIndexOf("=")
                                                    key = comports & IIf(m = 0, "", m.ToString)
                                                    value = array(m).Substring(d + 1)
                                                    If key = "lptports" Then
                                                        ro.lptport = value
                                                    End If
                                                    If key = "lptports1" Then
                                                        ro.lptdevice = value
                                                    End If
                                                Next
                                            End If
                                            ' protocol and localcopy are read from key and value,
                                            ' which the port parsers above overwrite only on their
                                            ' own lines.
                                            If key = "protocol" Then
                                                ro.protocol = value
                                            End If
                                            If key = "localcopy" Then
                                                If value = "yes" Then
                                                    ro.localcopy = True
                                                End If
                                            End If

                                        End If
                                        ' The end-of-file and empty-line handling matches the ICA
                                        ' block.
                                        line = sr.ReadLine()
                                        If line <> Nothing Then
                                            line = line.Replace(ControlChars.Quote, Nothing)
                                        End If
                                        If line = Nothing Then
                                            line = "aa"
                                        End If
                                        Do While line.EndsWith(" ")
                                            line = line.Substring(0, Len(line) - 1)
                                        Loop
                                    Loop Until schleife_verlassen = True
                                    ' RDP rows carry description and host, numbered from
                                    ' lrdpsessioncounter.
                                    item1 = New ListViewItem(lrdpsessioncounter & ".")
                                    item1.Checked = True
                                    item1.SubItems.Add(ro.description)
                                    item1.SubItems.Add(ro.host)
                                    GlobalVar.item1 = item1
                                    ' The object goes to globallrdpArray and its row to ListView2,
                                    ' one of each per block.
                                    globallrdpArray.Add(ro)

                                    ListView2.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                                    ' linux_rdp_index ends up as the number of the last RDP row
                                    ' added.
                                    linux_rdp_index = lrdpsessioncounter
                                    lrdpsessioncounter = lrdpsessioncounter + 1
                                End If

                                ' homepage is tested after the ICA and RDP blocks, so if a block
                                ' ran in this pass, key and value hold what its last line left
                                ' there.
                                If key = "homepage" Then
                                    TextBox7.Text = value
                                End If

                                ' The line must be exactly "connect=firefox \". Unlike the ICA and
                                ' RDP blocks, every block line here is lowercased, so fo.URL,
                                ' descriptions and other values are stored in lower case.
                                If line = "connect=firefox \" Then
                                    Dim item1 As ListViewItem
                                    ' linux_ff_open is set once any browser block is read.
                                    linux_ff_open = True
                                    line = sr.ReadLine()
                                    ' The first block line is lowercased along with quote removal,
                                    ' as are all later lines of this block.
                                    line = line.ToLower.Replace(ControlChars.Quote, Nothing)
                                    ' Each browser block gets a fresh object.
                                    fo = New fire
                                    If line = Nothing Then
                                        line = "aa"
                                    End If
                                    schleife_verlassen = False
                                    Do
                                        ' Trailing spaces are not stripped in this block or in the
                                        ' blocks below, so a continuation line must end exactly in
                                        ' "\"; "url=x \ " ends the block.
                                        If line.Substring(Len(line) - 1) <> "\" Or line = "localcopy=yes" Or line = "localcopy=no" Then
                                            schleife_verlassen = True
                                        End If
                                        If (Not line.StartsWith(";")) AndAlso (Not line.StartsWith("#")) Then
                                            ' The second lowercase and quote removal leaves the
                                            ' line unchanged, since the read already did both.
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                            array = line.Split("=".ToCharArray)
                                            array(o) = array(o).Trim()
                                            key = array(0)
                                            ' As in the ICA block, i is 1 and value is the text
                                            ' between the first and second "=".
                                            value = array(i)
                                            value = value.Replace(" \", "")
                                            ' url, description, icon, mode and browser.prefsurl
                                            ' are copied as text.
                                            If key = "url" Then
                                                fo.URL = value
                                            End If
                                            If key = "description" Then
                                                fo.description = value
                                            End If
                                            If key = "icon" Then
                                                fo.icon = value
                                            End If
                                            If key = "autoconnect" Then
                                                If value = "yes" Then
                                                    fo.autoconnect = True
                                                End If
                                            End If
                                            If key = "mode" Then
                                                fo.mode = value
                                            End If
                                            ' browser.prefsurl keeps its dot in the key, since
                                            ' only "=" splits the line.
                                            If key = "browser.prefsurl" Then
                                                fo.browserprefsurl = value
                                            End If
                                            If key = "startmenu" Then
                                                If value = "1" Then
                                                    fo.showmenu = True
                                                End If
                                            End If
                                            If key = "desktop" Then
                                                If value = "1" Then
                                                    fo.showdesktop = value
                                                End If
                                            End If
                                            If key = "desktop.connectionmenutitle" Then
                                                fo.startmenutitel = value
                                            End If

                                            If key = "resolution" Then
                                                fo.resolution = value
                                            End If
                                            If key = "localcopy" Then
                                                If value = "yes" Then
                                                    fo.localcopy = True
                                                End If
                                            End If
                                        End If
                                        line = sr.ReadLine()
                                        If line <> Nothing Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                        End If
                                        If line = Nothing Then
                                            line = "aa"
                                        End If
                                    Loop Until schleife_verlassen = True
                                    ' The row is numbered from lffsessioncounter, which this
                                    ' method does not reset, and carries description and URL.
                                    item1 = New ListViewItem(lffsessioncounter & ".")
                                    item1.Checked = True
                                    item1.SubItems.Add(fo.description)
                                    item1.SubItems.Add(fo.URL)
                                    GlobalVar.item1 = item1
                                    globallfireArray.Add(fo)
                                    ListView3.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                                    ' linux_firefox_index ends up as the number of the last
                                    ' browser row added.
                                    linux_firefox_index = lffsessioncounter
                                    lffsessioncounter = lffsessioncounter + 1
                                End If

                                ' The line must be exactly "connect=tec \". Lines are lowercased
                                ' as in the browser block, and trailing spaces are not stripped.
                                If line = "connect=tec \" Then
                                    Dim item1 As ListViewItem
                                    linux_tec_open = True
                                    line = sr.ReadLine()
                                    ' Every line of this block is lowercased together with quote
                                    ' removal.
                                    line = line.ToLower.Replace(ControlChars.Quote, Nothing)
                                    ' Each terminal emulation block gets a fresh object.
                                    teco = New tec
                                    If line = Nothing Then
                                        line = "aa"
                                    End If
                                    schleife_verlassen = False
                                    Do
                                        If line.Substring(Len(line) - 1) <> "\" Or line = "localcopy=yes" Or line = "localcopy=no" Then
                                            schleife_verlassen = True
                                        End If
                                        If (Not line.StartsWith(";")) AndAlso (Not line.StartsWith("#")) Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                            array = line.Split("=".ToCharArray)
                                            array(o) = array(o).Trim()
                                            key = array(0)
                                            value = array(i)
                                            value = value.Replace(" \", "")
                                            If key = "description" Then
                                                teco.description = value
                                            End If
                                            If key = "host" Then
                                                teco.host = value
                                            End If
                                            If key = "command" Then
                                                teco.command = value
                                            End If
                                            If key = "icon" Then
                                                teco.icon = value
                                            End If
                                            If key = "autoconnect" Then
                                                If value = "yes" Then
                                                    teco.autoconnect = True
                                                End If
                                            End If
                                            ' reconnect is written here and again in the next test
                                            ' with the same value.
                                            If key = "reconnect" Then
                                                teco.reconnect = value
                                            End If
                                            ' Either key name, reconnectseconds or reconnect, ends
                                            ' in teco.reconnect.
                                            If key = "reconnectseconds" Or key = "reconnect" Then
                                                'Firmware 8 Version
                                                teco.reconnect = value
                                            End If
                                            If key = "startmenu" Then
                                                If value = "1" Then
                                                    teco.showmenu = True
                                                End If
                                            End If
                                            If key = "desktop" Then
                                                If value = "1" Then
                                                    teco.showdesktop = True
                                                End If
                                            End If
                                            If key = "desktop.connectionmenutitle" Then
                                                teco.startmenutitel = value
                                            End If
                                            If key = "resolution" Then
                                                teco.resolution = value
                                            End If
                                            ' filename and filepath are copied as text, in lower
                                            ' case.
                                            If key = "filename" Then
                                                teco.filename = value
                                            End If
                                            If key = "filepath" Then
                                                teco.filepath = value
                                            End If
                                            If key = "ping" Then
                                                If value = "yes" Then
                                                    teco.ping = True
                                                End If
                                            End If
                                            ' terminal and termname fill teco.terminaltype and
                                            ' teco.terminalname.
                                            If key = "terminal" Then
                                                teco.terminaltype = value
                                            End If
                                            If key = "termname" Then
                                                teco.terminalname = value
                                            End If
                                            If key = "scriptname" Then
                                                teco.scriptname = value
                                            End If
                                            If key = "phone" Then
                                                teco.phone = value
                                            End If
                                            ' echo is set True only for "1".
                                            If key = "echo" Then
                                                If value = "1" Then
                                                    teco.echo = True
                                                End If
                                            End If
                                            If key = "port" Then
                                                teco.port = value
                                            End If
                                            ' uiconfig holds a comma list of interface parts.
                                            ' Example: "uiconfig=menu,status \" gives value
                                            ' "menu,status", which sets teco.uimenu and
                                            ' teco.uistatus.
                                            If line.StartsWith("uiconfig=") Then
                                                uiconfig = value
                                                ' The value has already lost " \", so the second
                                                ' Replace leaves it unchanged before the split on
                                                ' commas.
                                                uivals = uiconfig.Replace(" \", "").Split(",".ToCharArray)
                                                For m = 0 To uivals.GetUpperBound(0)
                                                    'cycle throu all param line by line and fill the values to the appropriate field
                                                    uivals(m) = uivals(m).Trim()
                                                    value = uivals(m)
                                                    ' Only menu, toolbar, status and buttons are
                                                    ' recognised; other words are ignored, and none of
                                                    ' these flags is ever set to False.
                                                    If value = "menu" Then
                                                        teco.uimenu = True
                                                    End If
                                                    If value = "toolbar" Then
                                                        teco.uitoolbar = True
                                                    End If
                                                    If value = "status" Then
                                                        teco.uistatus = True
                                                    End If
                                                    If value = "buttons" Then
                                                        teco.uibuttons = True
                                                    End If
                                                Next
                                            End If
                                            If key = "localcopy" Then
                                                If value = "yes" Then
                                                    teco.localcopy = True
                                                End If
                                            End If
                                        End If
                                        line = sr.ReadLine()
                                        If line <> Nothing Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                        End If
                                        If line = Nothing Then
                                            line = "aa"
                                        End If
                                    Loop Until schleife_verlassen = True
                                    ' The row is numbered from ltecsessioncounter and carries
                                    ' description and host.
                                    item1 = New ListViewItem(ltecsessioncounter & ".")
                                    item1.Checked = True
                                    item1.SubItems.Add(teco.description)
                                    item1.SubItems.Add(teco.host)
                                    GlobalVar.item1 = item1
                                    globalltecArray.Add(teco)

                                    ListView4.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                                    linux_tec_index = ltecsessioncounter
                                    ltecsessioncounter = ltecsessioncounter + 1
                                End If
                                ' The line must be exactly "connect=ssh \". Lines are lowercased
                                ' and trailing spaces are not stripped, as in the browser block.
                                If line = "connect=ssh \" Then
                                    Dim item1 As ListViewItem
                                    linux_ssh_open = True
                                    line = sr.ReadLine()
                                    line = line.ToLower.Replace(ControlChars.Quote, Nothing)
                                    ' Each SSH block gets a fresh object.
                                    ssho = New ssh
                                    If line = Nothing Then
                                        line = "aa"
                                    End If
                                    schleife_verlassen = False
                                    Do
                                        If line.Substring(Len(line) - 1) <> "\" Or line = "localcopy=yes" Or line = "localcopy=no" Then
                                            schleife_verlassen = True
                                        End If
                                        If (Not line.StartsWith(";")) AndAlso (Not line.StartsWith("#")) Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                            array = line.Split("=".ToCharArray)
                                            array(o) = array(o).Trim()
                                            key = array(0)
                                            value = array(i)
                                            value = value.Replace(" \", "")
                                            If key = "description" Then
                                                ssho.description = value
                                            End If
                                            If key = "host" Then
                                                ssho.host = value
                                            End If
                                            If key = "command" Then
                                                ssho.command = value
                                            End If
                                            If key = "icon" Then
                                                ssho.icon = value
                                            End If
                                            If key = "autoconnect" Then
                                                If value = "yes" Then
                                                    ssho.autoconnect = True
                                                End If
                                            End If
                                            ' username, filename and type are copied as text, in
                                            ' lower case.
                                            If key = "username" Then
                                                ssho.username = value
                                            End If
                                            If key = "filename" Then
                                                ssho.filename = value
                                            End If
                                            ' type fills ssho.type with the text as read.
                                            If key = "type" Then
                                                ssho.type = value
                                            End If
                                            If key = "startmenu" Then
                                                If value = "1" Then
                                                    ssho.showmenu = True
                                                End If
                                            End If
                                            If key = "ping" Then
                                                If value = "yes" Then
                                                    ssho.ping = True
                                                End If
                                            End If
                                            If key = "desktop" Then
                                                If value = "1" Then
                                                    ssho.showdesktop = value
                                                End If
                                            End If
                                            If key = "desktop.connectionmenutitle" Then
                                                ssho.startmenutitel = value
                                            End If
                                            If key = "localcopy" Then
                                                If value = "yes" Then
                                                    ssho.localcopy = True
                                                End If
                                            End If
                                        End If
                                        line = sr.ReadLine()
                                        If line <> Nothing Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                        End If
                                        If line = Nothing Then
                                            line = "aa"
                                        End If
                                    Loop Until schleife_verlassen = True
                                    ' The row is numbered from lsshsessioncounter and goes to
                                    ' ListView5; the object goes to globallsshArray.
                                    item1 = New ListViewItem(lsshsessioncounter & ".")
                                    item1.Checked = True
                                    item1.SubItems.Add(ssho.description)
                                    item1.SubItems.Add(ssho.host)

                                    GlobalVar.item1 = item1
                                    globallsshArray.Add(ssho)
                                    ListView5.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                                    linux_ssh_index = lsshsessioncounter
                                    lsshsessioncounter = lsshsessioncounter + 1
                                End If
                                ' The line must be exactly "connect=xdmcp \". Lines are lowercased
                                ' and trailing spaces are not stripped.
                                If line = "connect=xdmcp \" Then
                                    Dim item1 As ListViewItem
                                    linux_xdmcp_open = True
                                    line = sr.ReadLine()
                                    line = line.ToLower.Replace(ControlChars.Quote, Nothing)
                                    ' Each XDMCP block gets a fresh object.
                                    xo = New xdmcp
                                    If line = Nothing Then
                                        line = "aa"
                                    End If
                                    schleife_verlassen = False
                                    Do
                                        If line.Substring(Len(line) - 1) <> "\" Or line = "localcopy=yes" Or line = "localcopy=no" Then
                                            schleife_verlassen = True
                                        End If
                                        If (Not line.StartsWith(";")) AndAlso (Not line.StartsWith("#")) Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                            array = line.Split("=".ToCharArray)
                                            array(o) = array(o).Trim()
                                            key = array(0)
                                            value = array(i)
                                            value = value.Replace(" \", "")
                                            If key = "description" Then
                                                xo.description = value
                                            End If
                                            ' The host value is a host name followed by optional
                                            ' mode words.
                                            If key = "host" Then
                                                Dim hostset As String()
                                                ' Example: "host=srv1 indirect \" gives value "srv1
                                                ' indirect", so xo.host is "srv1" and xo.indirect
                                                ' becomes True.
                                                hostset = value.Split(" ".ToCharArray)
                                                ' The first word is the host name; it is also
                                                ' checked against the mode words in the loop below.
                                                xo.host = hostset(0)
                                                For m = 0 To hostset.GetUpperBound(0)
                                                    hostset(m) = hostset(m).Trim()
                                                    value = hostset(m)
                                                    ' The words indirect, broadcast and mode set
                                                    ' xo.indirect, xo.broadcast and xo.chooser; other
                                                    ' words are ignored.
                                                    If value = "indirect" Then
                                                        xo.indirect = True
                                                    End If
                                                    If value = "broadcast" Then
                                                        xo.broadcast = True
                                                    End If
                                                    ' The word "mode" sets xo.chooser.
                                                    If value = "mode" Then
                                                        xo.chooser = True
                                                    End If
                                                Next
                                            End If
                                            If key = "resolution" Then
                                                xo.resolution = value
                                            End If
                                            If key = "colors" Then
                                                xo.colors = value
                                            End If
                                            If key = "fullscreen" Then
                                                If value = "yes" Then
                                                    xo.fullscreen = True
                                                End If
                                            End If
                                            If key = "program" Then
                                                xo.program = value
                                            End If
                                            If key = "reconnect" Then
                                                xo.reconnect = value
                                            End If
                                            If key = "icon" Then
                                                xo.icon = value
                                            End If
                                            If key = "ping" Then
                                                If value = "yes" Then
                                                    xo.ping = True
                                                End If
                                            End If
                                            If key = "autoconnect" Then
                                                If value = "yes" Then
                                                    xo.autoconnect = True
                                                End If
                                            End If
                                            If key = "startmenu" Then
                                                If value = "1" Then
                                                    xo.showmenu = True
                                                End If
                                            End If
                                            If key = "desktop" Then
                                                If value = "1" Then
                                                    xo.showdesktop = value
                                                End If
                                            End If
                                            If key = "desktop.connectionmenutitle" Then
                                                xo.startmenutitel = value
                                            End If

                                            If key = "localcopy" Then
                                                If value = "yes" Then
                                                    xo.localcopy = True
                                                End If
                                            End If
                                        End If
                                        line = sr.ReadLine()
                                        If line <> Nothing Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                        End If
                                        If line = Nothing Then
                                            line = "aa"
                                        End If
                                    Loop Until schleife_verlassen = True
                                    ' The row is numbered from lxdmcpsessioncounter and goes to
                                    ' ListView6.
                                    item1 = New ListViewItem(lxdmcpsessioncounter & ".")
                                    item1.Checked = True
                                    item1.SubItems.Add(xo.description)
                                    item1.SubItems.Add(xo.host)
                                    GlobalVar.item1 = item1
                                    globallxdmcpArray.Add(xo)

                                    ListView6.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                                    linux_xdmcp_index = lxdmcpsessioncounter
                                    lxdmcpsessioncounter = lxdmcpsessioncounter + 1
                                End If
                                ' The line must be exactly "connect=vnc_viewer \". Lines are
                                ' lowercased and trailing spaces are not stripped.
                                If line = "connect=vnc_viewer \" Then
                                    Dim item1 As ListViewItem
                                    linux_vnc_open = True
                                    line = sr.ReadLine()
                                    line = line.ToLower.Replace(ControlChars.Quote, Nothing)
                                    ' Each VNC block gets a fresh object.
                                    vo = New vnc
                                    If line = Nothing Then
                                        line = "aa"
                                    End If
                                    schleife_verlassen = False
                                    Do
                                        If line.Substring(Len(line) - 1) <> "\" Or line = "localcopy=yes" Or line = "localcopy=no" Then
                                            schleife_verlassen = True
                                        End If
                                        If (Not line.StartsWith(";")) AndAlso (Not line.StartsWith("#")) Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                            array = line.Split("=".ToCharArray)
                                            array(o) = array(o).Trim()
                                            key = array(0)
                                            value = array(i)
                                            value = value.Replace(" \", "")
                                            If key = "description" Then
                                                vo.description = value
                                            End If
                                            ' display, fullscreen, autoconnect and localcopy are
                                            ' set True only on "yes"; password, host and colors
                                            ' are copied as text, in lower case.
                                            If key = "display" Then
                                                If value = "yes" Then
                                                    vo.display = True
                                                End If
                                            End If
                                            If key = "password" Then
                                                vo.password = value
                                            End If
                                            If key = "fullscreen" Then
                                                If value = "yes" Then
                                                    vo.fullscreen = True
                                                End If
                                            End If
                                            If key = "autoconnect" Then
                                                If value = "yes" Then
                                                    vo.autoconnect = True
                                                End If
                                            End If
                                            If key = "host" Then
                                                vo.host = value
                                            End If
                                            If key = "colors" Then
                                                vo.colors = value
                                            End If
                                            If key = "localcopy" Then
                                                If value = "yes" Then
                                                    vo.localcopy = True
                                                End If
                                            End If
                                        End If
                                        line = sr.ReadLine()
                                        If line <> Nothing Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                        End If
                                        If line = Nothing Then
                                            line = "aa"
                                        End If
                                    Loop Until schleife_verlassen = True
                                    ' The row is numbered from lvncsessioncounter and goes to
                                    ' ListView7.
                                    item1 = New ListViewItem(lvncsessioncounter & ".")
                                    item1.Checked = True
                                    item1.SubItems.Add(vo.description)
                                    item1.SubItems.Add(vo.host)
                                    GlobalVar.item1 = item1
                                    globallvncArray.Add(vo)

                                    ListView7.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                                    linux_vnc_index = lvncsessioncounter
                                    lvncsessioncounter = lvncsessioncounter + 1
                                End If
                                ' The line must be exactly "connect=nx \". Lines are lowercased
                                ' and trailing spaces are not stripped.
                                If line = "connect=nx \" Then
                                    Dim item1 As ListViewItem
                                    linux_nx_open = True
                                    line = sr.ReadLine()
                                    line = line.ToLower.Replace(ControlChars.Quote, Nothing)
                                    ' Each NX block gets a fresh object.
                                    no = New nx
                                    If line = Nothing Then
                                        line = "aa"
                                    End If
                                    schleife_verlassen = False
                                    Do
                                        If line.Substring(Len(line) - 1) <> "\" Or line = "localcopy=yes" Or line = "localcopy=no" Then
                                            schleife_verlassen = True
                                        End If
                                        If (Not line.StartsWith(";")) AndAlso (Not line.StartsWith("#")) Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                            array = line.Split("=".ToCharArray)
                                            array(o) = array(o).Trim()
                                            key = array(0)
                                            value = array(i)
                                            value = value.Replace(" \", "")
                                            If key = "description" Then
                                                no.description = value
                                            End If
                                            ' host and username are copied as text; autoconnect,
                                            ' ping and localcopy are set True only on "yes".
                                            If key = "host" Then
                                                no.host = value
                                            End If
                                            If key = "username" Then
                                                no.username = value
                                            End If
                                            If key = "autoconnect" Then
                                                If value = "yes" Then
                                                    no.autoconnect = True
                                                End If
                                            End If
                                            If key = "ping" Then
                                                If value = "yes" Then
                                                    no.ping = True
                                                End If
                                            End If
                                            If key = "localcopy" Then
                                                If value = "yes" Then
                                                    no.localcopy = True
                                                End If
                                            End If
                                        End If
                                        line = sr.ReadLine()
                                        If line <> Nothing Then
                                            line = line.ToLower().Replace(ControlChars.Quote, Nothing)
                                        End If
                                        If line = Nothing Then
                                            line = "aa"
                                        End If
                                    Loop Until schleife_verlassen = True
                                    ' The row is numbered from lnxsessioncounter and goes to
                                    ' ListView8; the object goes to globallnxArray.
                                    item1 = New ListViewItem(lnxsessioncounter & ".")
                                    item1.Checked = True
                                    item1.SubItems.Add(no.description)
                                    item1.SubItems.Add(no.host)
                                    GlobalVar.item1 = item1
                                    globallnxArray.Add(no)
                                    ListView8.Items.AddRange(New ListViewItem() {GlobalVar.item1})
                                    linux_nx_index = lnxsessioncounter
                                    lnxsessioncounter = lnxsessioncounter + 1
                                End If

                            End If
                        Next
                    End If
                End If

                ' Reads the next line for the outer loop. After a "connect=... \" block has run,
                ' line already holds the line that came after the block. The connect tests further
                ' down this chain, in the order ICA, RDP, browser, terminal emulation, SSH, XDMCP,
                ' VNC, NX, have seen it and may have parsed a block of a later type there already.
                ' Whatever line it holds now is parsed in the next pass.
                If Not schleife_verlassen Then line = sr.ReadLine()
            Loop
            ' Reached once the outer loop's ReadLine has returned Nothing, after any blocks have
            ' consumed their lines.
            sr.Close()

        End If
    End Sub

End Class
