' Loads a settings file chosen by the user into the controls of this form. Each line has its
' quotes removed and is lower-cased, then split into key=value pairs, and each key that is
' recognised sets a combo box, text box, check box or numeric control. One line may hold several
' pairs separated by spaces; the generic branch splits these by treating the last space before
' each "=" as the border between one value and the next key. A line of the form "connect=<type> \"
' opens a block of backslash-continued lines, which its own nested loop reads into a new session
' object; the object is added to a global list and gets a row in that type's ListView. The nested
' loops read one line ahead, and the shared flag schleife_verlassen tells the outer loop to parse
' that line rather than read another. The session counters and printertyp are kept outside this
' method and carry over between lines and between reads.
Partial Public Class Linuxv7
    Inherits Form

    ''' <summary>
    ''' Does nothing more than reset flags and counters if the dialog is cancelled. On OK it reads
    ''' the chosen file in a single pass, top to bottom. Nothing is cleared first: controls keep any
    ''' value the file does not set, and ListViews and global session lists gain rows after the ones
    ''' they already hold. Check boxes are only ever ticked here, never unticked, and hidden region
    ''' combos are only ever made visible.
    ''' </summary>
    Private Sub LinuxV7_Read()
        ' readfile records whether the user confirmed the dialog, and it gates the whole read
        ' below.
        readfile = False
        ' Only ICA and RDP numbering restarts at 1 on each read. The browser, tec, ssh, vdm, xdmcp
        ' and vnc counters and linux_custom_index are not touched here, so those rows are numbered
        ' after whatever those counters already hold.
        licasessioncounter = 1
        lrdpsessioncounter = 1

        ' The dialog starts in settings_path, and the file picked there is the only input this
        ' method reads.
        OpenFileDialog1.InitialDirectory = settings_path
        ' ShowDialog returns OK only when the user confirms a file. Cancel or closing the dialog
        ' leaves readfile False and skips the whole read.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            readfile = True
        End If
        If readfile = True Then
            Dim x As Integer
            Dim line_in_file As String
            Dim key As String
            Dim pos As Integer
            Dim ident As Integer
            ' The reader is opened on the picked path with StreamReader's default encoding
            ' detection. It is shared by the outer loop and by every connect block below, and it
            ' is closed only after the last line is read.
            Dim objReader As New System.IO.StreamReader(OpenFileDialog1.FileName)
            ' key and value live across loop passes. key carries the pending key from one part of
            ' a split line to the next, and the connect blocks also overwrite both of them.
            key = ""
            Dim line() As String
            Dim value As String = ""
            ' The connect blocks below also read from objReader. Lines they consume are never seen
            ' by this loop's own ReadLine. The line after a block, which they read ahead, is left
            ' in line_in_file, and schleife_verlassen tells the loop to parse it next.
            line_in_file = objReader.ReadLine()
            ' ReadLine returns Nothing only at end of file. An empty line comes back as "" and
            ' keeps the loop running; it splits into a single part, so it changes nothing except
            ' key.
            Do Until line_in_file Is Nothing
                ' The flag is reset at the start of every pass, so the read at the bottom of the
                ' loop happens unless a connect block in this pass has already read ahead.
                schleife_verlassen = False
                ' Only a ";" or "#" in the first column marks a comment. A comment line is skipped
                ' but still reaches the read at the bottom, while an indented comment is parsed
                ' like a setting.
                If Not line_in_file.StartsWith(";") And Not line_in_file.StartsWith("#") Then

                    ' Quotes are removed before anything else, so key="Some Value" is handled as
                    ' key=some value. Lower-casing means every key and connect-line comparison
                    ' below works on lower-case text, and values reach the controls in lower case
                    ' too.
                    line_in_file = line_in_file.Replace(Chr(34), vbNullString)
                    line_in_file = line_in_file.ToLower

                    ' Any line that starts with "auth", and any "ldap.conf=" line, is skipped
                    ' whole: none of its pairs reach a control.
                    If Not (line_in_file.StartsWith("auth") Or line_in_file.StartsWith("ldap.conf=")) Then

                        ' icadrives and icacomports hold comma-separated lists rather than
                        ' space-separated pairs, so they get their own split instead of the
                        ' generic one.
                        If line_in_file.StartsWith("icadrives=") Or line_in_file.StartsWith("icacomports=") And Not line_in_file.EndsWith(" \") Then
                            Dim languageoption As String
                            ' languageoption is the text before the first "=", for example
                            ' "icadrives". It becomes the base of every key made for the list
                            ' items.
                            languageoption = line_in_file.Substring(0, line_in_file.IndexOf("="))
                            ' Every further "=" is turned into "," before the split, so both act
                            ' as item separators. For "icadrives=d,/mnt/usb,rw,/home" the
                            ' remainder "d,/mnt/usb,rw,/home" gives four items.
                            line = line_in_file.Substring(languageoption.Length + 1).Replace("=", ",").Split(",".ToCharArray)
                            For x = 0 To line.GetUpperBound(0)
                                line(x) = line(x).Trim
                                ' No "=" is left in an item after the replace, so pos is -1 and
                                ' Substring(pos + 1) returns the whole trimmed item.
                                pos = line(x).LastIndexOf("=")
                                ' The first item keeps the plain name and later items get their
                                ' index appended. The four items in the example above become
                                ' icadrives, icadrives1, icadrives2 and icadrives3.
                                key = languageoption & IIf(x = 0, "", x.ToString)
                                value = line(x).Substring(pos + 1)
                                ' Items map by position: the first three drive items fill three
                                ' combos and the fourth fills TextBox21. Items after the fourth
                                ' produce keys that nothing matches, so they are dropped.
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
                                If key = "icadrives3" Then
                                    TextBox21.Text = value
                                End If
                                ' Only the first two icacomports items are used; any later items
                                ' are dropped.
                                If key = "icacomports" Then
                                    ComboBox20.Text = value
                                    ComboBox20.Refresh()
                                End If
                                If key = "icacomports1" Then
                                    ComboBox19.Text = value
                                    ComboBox19.Refresh()
                                End If
                            Next
                        ElseIf line_in_file.StartsWith("thinprintclass=") And Not line_in_file.EndsWith(" \") Then
                            Dim languageoption As String
                            languageoption = line_in_file.Substring(0, line_in_file.IndexOf("="))
                            line = line_in_file.Substring(languageoption.Length + 1).Replace("=", ",").Split(",".ToCharArray)
                            For x = 0 To line.GetUpperBound(0)
                                line(x) = line(x).Trim
                                pos = line(x).LastIndexOf("=")
                                key = languageoption & IIf(x = 0, "", x.ToString)
                                value = line(x).Substring(pos + 1)
                                ' Only the second item, with suffix 1, is kept. For
                                ' "thinprintclass=a,b" TextBox47 gets "b", and the first item is
                                ' read but not used.
                                If key = "thinprintclass1" Then
                                    TextBox47.Text = value
                                End If
                            Next
                        Else
                            ' Every "=" splits, so "privilege=none lockdown=yes" gives
                            ' ["privilege", "none lockdown", "yes"]. The first part is the first
                            ' key, the last part is the last value, and each middle part holds one
                            ' value followed by the next key.
                            line = line_in_file.Split("=".ToCharArray)
                            For x = 0 To line.GetUpperBound(0)
                                line(x) = line(x).Trim
                                ' Part 0 only sets key. A line without "=", such as a blank line
                                ' or the "aa" end marker, has only this part, so it changes key
                                ' and nothing else.
                                If x = 0 Then
                                    key = line(0)
                                ElseIf x < line.GetUpperBound(0) Then
                                    ' In a middle part the value is everything before the last
                                    ' space and the next key is everything after it. A value may
                                    ' therefore contain spaces but a key may not. A middle part
                                    ' with no space is the part of a value before its own "=",
                                    ' and is joined back to the part after it.
                                    If line(x).IndexOf(" ") < 0 Then line(x + 1) = line(x) & "=" & line(x + 1) : Continue For
                                    ' ident is the last space in the middle part. In "hello world
                                    ' lockdown", ident points before "lockdown", so the value is
                                    ' "hello world" and the next key is "lockdown".
                                    ident = line(x).LastIndexOf(" ")
                                    value = line(x).Substring(0, ident)
                                    ' The value is trimmed again because several spaces between a
                                    ' value and the next key leave spaces at the end of the text
                                    ' before the last one.
                                    value = value.Trim
                                    'secure client begin
                                    If key = "privilege" Then
                                        ComboBox33.Text = value
                                        ComboBox33.Refresh()
                                    End If
                                    ' bioscmosimages is copied as read into TextBox58. The
                                    ' final-part group writes the same box, so the key works in
                                    ' either position.
                                    If key = "bioscmosimages" Then
                                        TextBox58.Text = value
                                    End If
                                    ' The value is not read: lockdown with any value ticks
                                    ' CheckBox32, and nothing in this method unticks it.
                                    If key = "lockdown" Then
                                        CheckBox32.Checked = True
                                    End If
                                    ' update.mode and powerbuttonaction copy their lower-cased
                                    ' value into their combos; Refresh repaints each combo
                                    ' straight away.
                                    If key = "update.mode" Then
                                        ComboBox46.Text = value
                                        ComboBox46.Refresh()
                                    End If
                                    If key = "powerbuttonaction" Then
                                        ComboBox60.Text = value
                                        ComboBox60.Refresh()
                                    End If
                                    ' update.preserve_changes and autosignoff work like lockdown:
                                    ' the key's presence alone ticks the box, whatever the value.
                                    If key = "update.preserve_changes" Then
                                        CheckBox24.Checked = True
                                    End If
                                    If key = "autosignoff" Then
                                        CheckBox7.Checked = True
                                    End If
                                    ' bannermsg keeps inner spaces: in "bannermsg=hello world
                                    ' type=x" the middle part "hello world type" yields "hello
                                    ' world".
                                    If key = "bannermsg" Then
                                        TextBox33.Text = value
                                    End If
                                    'serial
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

                                    'vda
                                    If key = "certs" Then
                                        TextBox34.Text = value
                                    End If
                                    If key = "vdaport" Then
                                        TextBox46.Text = value
                                    End If
                                    ' extensions
                                    If key = "include" Then
                                        TextBox42.Text = value
                                    End If
                                    ' Unlike the presence-only check boxes, tcxusbvirtualize ticks
                                    ' CheckBox23 only for the exact value "yes".
                                    If key = "tcxusbvirtualize" Then
                                        If value = "yes" Then
                                            CheckBox23.Checked = True
                                        End If
                                    End If
                                    ' The add-on and license key lists are copied whole into their
                                    ' text boxes; any spaces inside them survive because only the
                                    ' last space in the part ends the value.
                                    If key = "tcxlicensekeys" Then
                                        TextBox41.Text = value
                                    End If
                                    If key = "newaddons" Then
                                        TextBox44.Text = value
                                    End If
                                    If key = "removeaddons" Then
                                        TextBox45.Text = value
                                    End If
                                    ' displaysettings
                                    If key = "displaysettings" Then
                                        value = value.Replace(" ;", "")
                                        Dim displayline() As String = value.Split(" ".ToCharArray)
                                        Dim y As Integer = displayline.GetUpperBound(0)
                                        ' The token count picks the case: upper bound 2 (three
                                        ' tokens) fills two combos, 5 (six tokens) fills four, and
                                        ' 6 (seven tokens) fills five. Tokens 0 and 3 are never
                                        ' shown, and any other count leaves all five combos
                                        ' unchanged.
                                        If y = 2 Then
                                            ComboBox56.Text = displayline(1)
                                            ComboBox56.Refresh()
                                            ComboBox24.Text = displayline(2)
                                            ComboBox24.Refresh()
                                        ElseIf y = 5 Then
                                            ComboBox56.Text = displayline(1)
                                            ComboBox56.Refresh()
                                            ComboBox24.Text = displayline(2)
                                            ComboBox24.Refresh()
                                            ComboBox58.Text = displayline(4)
                                            ComboBox58.Refresh()
                                            ComboBox59.Text = displayline(5)
                                            ComboBox59.Refresh()
                                        ElseIf y = 6 Then
                                            ComboBox56.Text = displayline(1)
                                            ComboBox56.Refresh()
                                            ComboBox24.Text = displayline(2)
                                            ComboBox24.Refresh()
                                            ComboBox58.Text = displayline(4)
                                            ComboBox58.Refresh()
                                            ComboBox59.Text = displayline(5)
                                            ComboBox59.Refresh()
                                            ComboBox57.Text = displayline(6)
                                            ComboBox57.Refresh()
                                        End If
                                    End If
                                    ' desktop at line level is a text value for TextBox35. Inside
                                    ' connect blocks the same key means a show-on-desktop flag and
                                    ' is handled by those loops.
                                    If key = "desktop" Then
                                        TextBox35.Text = value
                                    End If
                                    If key = "layout" Then
                                        ComboBox32.Text = value
                                        ComboBox32.Refresh()
                                    End If
                                    ' Assigning the string to Value converts it to Decimal. The
                                    ' value must be numeric and within the control's Minimum and
                                    ' Maximum, or the assignment throws and the exception leaves
                                    ' this method.
                                    If key = "opacity" Then
                                        NumericUpDown7.Value = value
                                    End If
                                    If key = "desktoptaskbar" Then
                                        ComboBox9.Text = value
                                        ComboBox9.Refresh()
                                    End If
                                    ' autohide, lockterminal, softsaver and logoutbutton tick
                                    ' their boxes on presence alone.
                                    If key = "autohide" Then
                                        CheckBox2.Checked = True
                                    End If
                                    ' screensaver, like opacity and cycledelay, goes through Value
                                    ' and so needs a numeric value within the control's range.
                                    If key = "screensaver" Then
                                        NumericUpDown5.Value = value
                                    End If
                                    If key = "lockterminal" Then
                                        CheckBox20.Checked = True
                                    End If
                                    If key = "softsaver" Then
                                        CheckBox21.Checked = True
                                    End If
                                    If key = "logoutbutton" Then
                                        CheckBox1.Checked = True
                                    End If
                                    ' type at line level goes to TextBox40. Inside an ssh block
                                    ' the same key is read into the session instead.
                                    If key = "type" Then
                                        TextBox40.Text = value
                                    End If
                                    If key = "cycledelay" Then
                                        NumericUpDown6.Value = value
                                    End If
                                    ' deskcolor holds space-separated tokens. One token fills
                                    ' TextBox25 only; otherwise the first three tokens fill
                                    ' TextBox25, ComboBox1 and TextBox43, so more than one token
                                    ' needs at least three.
                                    If key = "deskcolor" Then
                                        Dim deskcolor() As String
                                        deskcolor = value.Split(" ".ToCharArray)
                                        Dim z As Integer = deskcolor.GetUpperBound(0)
                                        If z = 0 Then
                                            TextBox25.Text = deskcolor(z)
                                        Else
                                            TextBox25.Text = deskcolor(0)
                                            ComboBox1.Text = deskcolor(1)
                                            TextBox43.Text = deskcolor(2)
                                        End If
                                    End If
                                    ' timezone is split on "/" into up to three parts: the region,
                                    ' the place within it, and an optional third part.
                                    If key = "timezone" Then
                                        Dim timezone() As String
                                        timezone = value.Split("/".ToCharArray)
                                        Dim i1 As Integer
                                        For i1 = 0 To timezone.GetUpperBound(0)
                                            ' The first part is written to ComboBox14 before the
                                            ' second part is handled, because the second part's
                                            ' target is chosen from ComboBox14's text.
                                            If i1 = 0 Then
                                                ComboBox14.Text = timezone(i1)
                                            End If
                                            If i1 = 1 Then
                                                ' Each region name has its own hidden combo, which
                                                ' is made visible and given the second part. A
                                                ' region name not listed here leaves the second part
                                                ' unused, and the other region combos keep their
                                                ' visibility.
                                                Select Case ComboBox14.Text
                                                    Case "Africa"
                                                        ComboBox10.Visible = True
                                                        ComboBox10.Text = timezone(i1)
                                                    Case "America"
                                                        ComboBox15.Visible = True
                                                        ComboBox15.Text = timezone(i1)
                                                    Case "Antarctica"
                                                        ComboBox12.Visible = True
                                                        ComboBox12.Text = timezone(i1)
                                                    Case "Arctic"
                                                        ComboBox16.Visible = True
                                                        ComboBox16.Text = timezone(i1)
                                                    Case "Asia"
                                                        ComboBox17.Visible = True
                                                        ComboBox17.Text = timezone(i1)
                                                    Case "Atlantic"
                                                        ComboBox18.Visible = True
                                                        ComboBox18.Text = timezone(i1)
                                                    Case "Australia"
                                                        ComboBox25.Visible = True
                                                        ComboBox25.Text = timezone(i1)
                                                    Case "Brazil"
                                                        ComboBox52.Visible = True
                                                        ComboBox52.Text = timezone(i1)
                                                    Case "Canada"
                                                        ComboBox45.Visible = True
                                                        ComboBox45.Text = timezone(i1)
                                                    Case "Chile"
                                                        ComboBox53.Visible = True
                                                        ComboBox53.Text = timezone(i1)
                                                    Case "Europe"
                                                        ComboBox40.Visible = True
                                                        ComboBox40.Text = timezone(i1)
                                                    Case "Indian"
                                                        ComboBox31.Visible = True
                                                        ComboBox31.Text = timezone(i1)
                                                    Case "Mexico"
                                                        ComboBox54.Visible = True
                                                        ComboBox54.Text = timezone(i1)
                                                    Case "Mideast"
                                                        ComboBox55.Visible = True
                                                        ComboBox55.Text = timezone(i1)
                                                    Case "Pacific"
                                                        ComboBox27.Visible = True
                                                        ComboBox27.Text = timezone(i1)
                                                    Case "US"
                                                        ComboBox26.Visible = True
                                                        ComboBox26.Text = timezone(i1)
                                                End Select
                                            End If
                                            ' A third part, as in "a/b/c", goes to ComboBox48
                                            ' whatever the region was.
                                            If i1 = 2 Then
                                                ComboBox48.Text = timezone(i1)
                                            End If

                                        Next

                                    End If
                                    ' signon and autologin both write ComboBox47, so when both
                                    ' appear the later one in the file decides.
                                    If key = "signon" Or key = "autologin" Then
                                        If value = "yes" Or value = "1" Then
                                            ComboBox47.Text = "yes"
                                        End If
                                        If value = "no" Or value = "0" Then
                                            ComboBox47.Text = "no"
                                        End If
                                        If value <> "" And value <> "no" Or value <> "yes" Then
                                            ComboBox47.Text = value
                                        End If
                                        ComboBox47.Refresh()
                                    End If
                                    If key = "autologin_countdown" Then
                                        TextBox48.Text = value
                                    End If
                                    ' printer sets printertyp, which is kept outside this method
                                    ' and is never reset here. Attribute pairs on the same line
                                    ' are then read under that type, and a value that matches no
                                    ' branch leaves the type from an earlier line or an earlier
                                    ' read in place.
                                    If key = "printer" Then
                                        ' The four local port names are shown upper-cased in
                                        ' ComboBox30, so "lpt1" appears as "LPT1".
                                        If value = "com1" Or value = "com2" Or value = "lpt1" Or value = "lpt2" Then
                                            ComboBox30.Text = value.ToUpper
                                            printertyp = "local"
                                        ElseIf value = "lpd" Then
                                            printertyp = "netz"
                                        ElseIf value = "smbprinter" Then
                                            ComboBox29.Text = value.ToUpper
                                            printertyp = "smb"
                                        ElseIf value = "JetDirectPrinter" Then
                                            ComboBox29.Text = value.ToUpper
                                            printertyp = "jet"
                                        End If
                                    End If

                                    ' Printer attributes are read only from the line whose first
                                    ' key is printer. Trace "printer=lpt1 name=p1 modelid=m
                                    ' enable=yes": lpt1 sets the local type, then name goes to
                                    ' TextBox32 and modelid to TextBox31, and enable is the final
                                    ' pair, handled in the final-part copy of this block.
                                    If line(0) = "printer" Then
                                        If printertyp = "local" Then
                                            If key = "name" Then
                                                TextBox32.Text = value
                                            End If
                                            If key = "modelid" Then
                                                TextBox31.Text = value
                                            End If

                                            ' enable and enablelpd tick their boxes on presence
                                            ' alone, whatever the value.
                                            If key = "enable" Then
                                                CheckBox28.Checked = True
                                            End If
                                            If key = "enablelpd" Then
                                                CheckBox29.Checked = True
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
                                            If key = "enable" Then
                                                CheckBox27.Checked = True
                                            End If
                                            If key = "enablelpd" Then
                                                CheckBox5.Checked = True
                                            End If

                                        End If

                                    End If

                                    ' jetdirectprinter's own value goes to TextBox204. The
                                    ' attributes after it are read below without using printertyp.
                                    If key = "jetdirectprinter" Then
                                        TextBox204.Text = value
                                    End If

                                    ' Attributes are taken only from a line whose first key is
                                    ' jetdirectprinter, in the same layout as the printer line.
                                    If line(0) = "jetdirectprinter" Then

                                        If key = "name" Then
                                            TextBox203.Text = value
                                        End If
                                        If key = "modelid" Then
                                            TextBox202.Text = value
                                        End If

                                        If key = "enable" Then
                                            CheckBox91.Checked = True
                                        End If
                                        If key = "enablelpd" Then
                                            CheckBox22.Checked = True
                                        End If

                                    End If


                                    ' The wireless group (device, mode, ssid, channel, wepkey,
                                    ' key1 to key4) copies values as read into its controls, and
                                    ' key1 to key4 fill text boxes in descending order.
                                    If key = "device" Then
                                        ComboBox79.Text = value
                                        ComboBox79.Refresh()
                                    End If
                                    If key = "mode" Then
                                        ComboBox7.Text = value
                                        ComboBox7.Refresh()
                                    End If
                                    If key = "ssid" Then
                                        TextBox14.Text = value
                                    End If
                                    If key = "channel" Then
                                        ComboBox5.Text = value
                                        ComboBox5.Refresh()
                                    End If
                                    If key = "wepkey" Then
                                        ComboBox6.Text = value
                                        ComboBox6.Refresh()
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

                                    ' The next key is the text after the last space, trimmed. In
                                    ' "none lockdown" it is "lockdown", which the next part's
                                    ' value will be matched against.
                                    key = line(x).ToLower.Substring(ident).Trim

                                Else
                                    ' The final part is the whole trimmed remainder, spaces
                                    ' included, so "bannermsg=hello world" alone on a line gives
                                    ' "hello world". It is also the only branch reached for simple
                                    ' one-pair lines.
                                    value = line(x)
                                    ' fileserver and rootpath are recognised only here, so they
                                    ' must be the last pair on their line or alone on it.
                                    If key = "fileserver" Then
                                        TextBox1.Text = value
                                    End If
                                    If key = "rootpath" Then
                                        TextBox2.Text = value
                                    End If
                                    'secure client begin
                                    If key = "inifilesource" Then
                                        ComboBox93.Text = value
                                        ComboBox93.Refresh()
                                    End If
                                    If key = "bioscmosimages" Then
                                        TextBox58.Text = value
                                    End If
                                    If key = "rapportserver" Then
                                        TextBox3.Text = value
                                    End If
                                    If key = "rapportsecureport" Then
                                        TextBox9.Text = value
                                    End If
                                    ' autopower ticks CheckBox14 on presence alone, whatever the
                                    ' value.
                                    If key = "autopower" Then
                                        CheckBox14.Checked = True
                                    End If
                                    If key = "update.mode" Then
                                        ComboBox46.Text = value
                                        ComboBox46.Refresh()
                                    End If
                                    If key = "powerbuttonaction" Then
                                        ComboBox60.Text = value
                                        ComboBox60.Refresh()
                                    End If
                                    If key = "update.preserve_changes" Then
                                        CheckBox24.Checked = True
                                    End If
                                    ' shutdowncounter is copied as text, with no numeric check.
                                    If key = "shutdowncounter" Then
                                        TextBox15.Text = value
                                    End If
                                    ' enablelocal, enablegkey and enablenmapplet tick their boxes
                                    ' on presence alone, whatever the value.
                                    If key = "enablelocal" Then
                                        CheckBox15.Checked = True
                                    End If
                                    If key = "enablegkey" Then
                                        CheckBox13.Checked = True
                                    End If
                                    If key = "enablenmapplet" Then
                                        CheckBox17.Checked = True
                                    End If
                                    If key = "autosignoff" Then
                                        CheckBox7.Checked = True
                                    End If


                                    ' privilege and lockdown are repeated from the middle-part
                                    ' group so that they also work as the last pair on a line.
                                    If key = "privilege" Then
                                        ComboBox33.Text = value
                                        ComboBox33.Refresh()
                                    End If
                                    If key = "lockdown" Then
                                        CheckBox32.Checked = True
                                    End If
                                    ' Each of the first three characters names one boot slot, in
                                    ' order: "hup" gives Hard Disk, USB and PXE-LAN. A letter
                                    ' other than h, u, p or n leaves that slot's box unchanged, and
                                    ' so does a slot that a shorter value does not reach.
                                    If key = "bootorder" Then
                                        ' Mid returns an empty string for a position past the end,
                                        ' so for a two-letter value value3 is "" and ComboBox155
                                        ' keeps its text.
                                        value1 = Mid(value, 1, 1)
                                        value2 = Mid(value, 2, 1)
                                        value3 = Mid(value, 3, 1)

                                        Select Case value1
                                            Case "h"
                                                ComboBox153.Text = "Hard Disk"
                                            Case "u"
                                                ComboBox153.Text = "USB"
                                            Case "p"
                                                ComboBox153.Text = "PXE-LAN"
                                            Case "n"
                                                ComboBox153.Text = "None"
                                        End Select
                                        Select Case value2
                                            Case "h"
                                                ComboBox154.Text = "Hard Disk"
                                            Case "u"
                                                ComboBox154.Text = "USB"
                                            Case "p"
                                                ComboBox154.Text = "PXE-LAN"
                                            Case "n"
                                                ComboBox154.Text = "None"
                                        End Select
                                        Select Case value3
                                            Case "h"
                                                ComboBox155.Text = "Hard Disk"
                                            Case "u"
                                                ComboBox155.Text = "USB"
                                            Case "p"
                                                ComboBox155.Text = "PXE-LAN"
                                            Case "n"
                                                ComboBox155.Text = "None"
                                        End Select

                                        ComboBox153.Refresh()
                                        ComboBox154.Refresh()
                                        ComboBox155.Refresh()
                                    End If
                                    'securclient end
                                    If key = "keyboard" Then
                                        Select Case value
                                            Case "al"
                                                ComboBox28.Text = "Albania"
                                            Case "am_phonetic"
                                                ComboBox28.Text = "Armenia"
                                            Case "ara"
                                                ComboBox28.Text = "Arabic (Egypt)"
                                            Case "ara_azerty"
                                                ComboBox28.Text = "Arabic Azerty"
                                            Case "ara_azerty_digits"
                                                ComboBox28.Text = "Arabic Azerty/Digits"
                                            Case "ara_digits"
                                                ComboBox28.Text = "Arabic Digits"
                                            Case "ara_qwerty_digits"
                                                ComboBox28.Text = "Arabic QWERTY Digits"
                                            Case "ar_cyrillic"
                                                ComboBox28.Text = "Azerbajian"
                                            Case "bd_probhat"
                                                ComboBox28.Text = "Bangladesh"
                                            Case "by"
                                                ComboBox28.Text = "Belarus"
                                            Case "by_winkeys"
                                                ComboBox28.Text = "Belarus Winkeys"
                                            Case "by_latin"
                                                ComboBox28.Text = "Belarus Latin"
                                            Case "be"
                                                ComboBox28.Text = "Belgian French"
                                            Case "be_nodeadkeys"
                                                ComboBox28.Text = "Belgian Eliminate dead keys"
                                            Case "be_iso-alternate"
                                                ComboBox28.Text = "Belgian ISO alternate"
                                            Case "be_sundeadkeys"
                                                ComboBox28.Text = "Belgium Sun dead keys"
                                            Case "bt"
                                                ComboBox28.Text = "Bhutan"
                                            Case "ba_unicode"
                                                ComboBox28.Text = "Bosnia digraphs"
                                            Case "ba_alternatequotes"
                                                ComboBox28.Text = "Bosnia guillmots for quotes"
                                            Case "ba_unicodeus"
                                                ComboBox28.Text = "Bosnia US keyboard with Bosnian digraphs"
                                            Case "ba_us"
                                                ComboBox28.Text = "Bosnia US keyboard with Bosnian letters"
                                            Case "br"
                                                ComboBox28.Text = "Brazilian"
                                            Case "br_nodeadkeys"
                                                ComboBox28.Text = "Brazilian eliminate dead keys"
                                            Case "bg_phonetic"
                                                ComboBox28.Text = "Bulgarian"
                                            Case "kh"
                                                ComboBox28.Text = "Cambodia"
                                            Case "ca"
                                                ComboBox28.Text = "Canadian Multilingual"
                                            Case "ca_fr"
                                                ComboBox28.Text = "Canadian French"
                                            Case "ca_multi-2gr"
                                                ComboBox28.Text = "Canadian Multi-lingual,second part"
                                            Case "ca_fr-dvorak"
                                                ComboBox28.Text = "Canadian French Dvorak"
                                            Case "ca_fr-legacy"
                                                ComboBox28.Text = "Canadian French (legacy)"
                                            Case "ca_ike"
                                                ComboBox28.Text = "Canadian Inuktitut"
                                            Case "ca_multi"
                                                ComboBox28.Text = "Canadian Multi-lingual, first part"
                                            Case "ca_multix"
                                                ComboBox28.Text = "Canadian Multilingual"
                                            Case "hr"
                                                ComboBox28.Text = "Croatian"
                                            Case "cz_qwerty"
                                                ComboBox28.Text = "Czechoslovakian"
                                            Case "cz,us"
                                                ComboBox28.Text = "Czechoslovakian (qwertz)"
                                            Case "dk"
                                                ComboBox28.Text = "Danish"
                                            Case "dk_nodeadkeys"
                                                ComboBox28.Text = "Danish Eliminate dead keys"
                                            Case "nl"
                                                ComboBox28.Text = "Dutch"
                                            Case "ee_dvorak"
                                                ComboBox28.Text = "Estonian Dvorak"
                                            Case "ee_nodeadkeys"
                                                ComboBox28.Text = "Estonian Eliminate dead keys"
                                            Case "fo_nodeadkeys"
                                                ComboBox28.Text = "Faroe Eliminate dead keys"
                                            Case "fi"
                                                ComboBox28.Text = "Finnish"
                                            Case "fi_ami"
                                                ComboBox28.Text = "Finnish Northern Saami"
                                            Case "fi_nodeadkeys"
                                                ComboBox28.Text = "Finnish Eliminate dead keys"
                                            Case "fr"
                                                ComboBox28.Text = "French"
                                            Case "fr_dvorak"
                                                ComboBox28.Text = "French Dvorak"
                                            Case "fr_nodeadkeys"
                                                ComboBox28.Text = "French Elimiate dead keys"
                                            Case "fr_latin9"
                                                ComboBox28.Text = "French Alternative"
                                            Case "fr_latin9_nodeadkeys"
                                                ComboBox28.Text = "French Alternative,elimiate dead keys"
                                            Case "fr_latin9_sundeadkeys"
                                                ComboBox28.Text = "French Alternative,Sun dead keys"
                                            Case "fr_sundeadkeys"
                                                ComboBox28.Text = "French Sun dead keys"
                                            Case "ge_ru"
                                                ComboBox28.Text = "Gerogia Russian"
                                            Case "de"
                                                ComboBox28.Text = "German"
                                            Case "de_ch"
                                                ComboBox28.Text = "German Swiss German"
                                            Case "de_deadacute"
                                                ComboBox28.Text = "German Dead acute"
                                            Case "de_deadgraceacute"
                                                ComboBox28.Text = "German Dead grave acute"
                                            Case "de_dvorak"
                                                ComboBox28.Text = "German Dvorak"
                                            Case "de_nodeadkeys"
                                                ComboBox28.Text = "German Eliminate dead keys"
                                            Case "de_ro"
                                                ComboBox28.Text = "German Romanian keyboard, German letters"
                                            Case "de_ro_nodeadkeys"
                                                ComboBox28.Text = "German Romanian keyboard, German letters, eliminate dead keys"
                                            Case "gr_polytonic"
                                                ComboBox28.Text = "Greek Polytonic"
                                            Case "gr_nodeadkeys"
                                                ComboBox28.Text = "Greek Eliminate dead keys"
                                            Case "gr_extended"
                                                ComboBox28.Text = "Greek Extended"
                                            Case "hu"
                                                ComboBox28.Text = "Hungarian"
                                            Case "hu_standard"
                                                ComboBox28.Text = "Hungarian Standard"
                                            Case "hu_qwerty"
                                                ComboBox28.Text = "Hungarian QWERTY"
                                            Case "hu_nodeadkeys"
                                                ComboBox28.Text = "Hungarian Eliminate dead keys"
                                            Case "hu_101_qwerty_comma_dead"
                                                ComboBox28.Text = "Hungarian 101/qwerty/comma/dead keys"
                                            Case "hu_101_qwerty_comma_nodead"
                                                ComboBox28.Text = "Hungarian 101/qwerty/comma/Eliminate dead keys"
                                            Case "hu_101_qwerty_dot_dead"
                                                ComboBox28.Text = "Hungarian 101/qwerty/dot/dead keys"
                                            Case "hu_101_qwerty_dot_nodead"
                                                ComboBox28.Text = "Hungarian 101/qwerty/dot/Eliminate dead keys"
                                            Case "hu_101_qwertz_comma_dead"
                                                ComboBox28.Text = "Hungarian 101/qwertz/comma/dead keys"
                                            Case "hu_101_qwertz_comma_nodead"
                                                ComboBox28.Text = "Hungarian 101/qwertz/comma/Eliminate dead keys"
                                            Case "hu_101_qwertz_dot_dead"
                                                ComboBox28.Text = "Hungarian 101/qwertz/dot/dead keys"
                                            Case "hu_101_qwertz_dot_dead"
                                                ComboBox28.Text = "Hungarian 101/qwertz/dot/Eliminate dead keys"
                                            Case "hu_102_qwerty_comma_dead"
                                                ComboBox28.Text = "Hungarian 102/qwerty/comma/dead keys"
                                            Case "hu_102_qwerty_comma_nodead"
                                                ComboBox28.Text = "Hungarian 102/qwerty/comma/Eliminate dead keys"
                                            Case "hu_102_qwerty_dot_dead"
                                                ComboBox28.Text = "Hungarian 102/qwerty/dot/dead keys"
                                            Case "hu_102_qwerty_dot_nodead"
                                                ComboBox28.Text = "Hungarian 102/qwerty/dot/Eliminate dead keys"
                                            Case "hu_102_qwertz_comma_dead"
                                                ComboBox28.Text = "Hungarian 102/qwertz/comma/dead keys"
                                            Case "hu_102_qwertz_comma_nodead"
                                                ComboBox28.Text = "Hungarian 102/qwertz/comma/Eliminate dead keys"
                                            Case "hu_102_qwertz_dot_dead"
                                                ComboBox28.Text = "Hungarian 102/qwertz/dot/dead keys"
                                            Case "hu_102_qwertz_dot_dead"
                                                ComboBox28.Text = "Hungarian 102/qwertz/dot/Eliminate dead keys"
                                            Case "is"
                                                ComboBox28.Text = "Icelandic"
                                            Case "is_nodeadkeys"
                                                ComboBox28.Text = "Icelandic Eliminate dead keys"
                                            Case "is_sundeadkeys"
                                                ComboBox28.Text = "Icelandic Sun dead keys"
                                            Case "in_ben"
                                                ComboBox28.Text = "India Bengali"
                                            Case "in_ben_probhat"
                                                ComboBox28.Text = "India Bengali Probhat"
                                            Case "in_guj"
                                                ComboBox28.Text = "India Gujarati"
                                            Case "in_guru"
                                                ComboBox28.Text = "India Gumukhi"
                                            Case "in_kan"
                                                ComboBox28.Text = "India Kannada"
                                            Case "in_mal"
                                                ComboBox28.Text = "India Malayalam"
                                            Case "in_ori"
                                                ComboBox28.Text = "India Oriya"
                                            Case "in_tam"
                                                ComboBox28.Text = "India Tamil"
                                            Case "in_tam_tab"
                                                ComboBox28.Text = "India Tamil TAB Typewriter"
                                            Case "in_tam_tscii"
                                                ComboBox28.Text = "India Tamil TSCII Typewriter"
                                            Case "in_tam_unicode"
                                                ComboBox28.Text = "India Tamil Unicode"
                                            Case "in_tel"
                                                ComboBox28.Text = "India Telugu"
                                            Case "in_urd"
                                                ComboBox28.Text = "India Urdu"
                                            Case "ir_keypad"
                                                ComboBox28.Text = "Iran Keypad"
                                            Case "ir_pro"
                                                ComboBox28.Text = "Iran Pro"
                                            Case "ir_pro_keypad"
                                                ComboBox28.Text = "Iran Pro Keypad"
                                            Case "ie_unicodeexpert"
                                                ComboBox28.Text = "Ireland UnicodeExpert"
                                            Case "ie_clogaelach"
                                                ComboBox28.Text = "Ireland CloGaelach"
                                            Case "ie_ogam"
                                                ComboBox28.Text = "Ireland Ogham"
                                            Case "ie_ogam_is434"
                                                ComboBox28.Text = "Ireland Ogham IS434"
                                            Case "il_sil452"
                                                ComboBox28.Text = "Israel si1452"
                                            Case "il_lyx"
                                                ComboBox28.Text = "Israel lyx"
                                            Case "il_phonetic"
                                                ComboBox28.Text = "Israel Phonetic"
                                            Case "it"
                                                ComboBox28.Text = "Italian"
                                            Case "it_nodeadkeys"
                                                ComboBox28.Text = "Italian Eliminate dead keys"
                                            Case "jp"
                                                ComboBox28.Text = "Japanese"
                                            Case "kz_kazrus"
                                                ComboBox28.Text = "Kazakhstan Kazakh with Russian"
                                            Case "kz_ruskaz"
                                                ComboBox28.Text = "Kazakhstan Russian with Kazakh"
                                            Case "ko"
                                                ComboBox28.Text = "Korean"
                                            Case "latam_nodeadkeys"
                                                ComboBox28.Text = "Latin Eliminate dead keys"
                                            Case "latam_sundeadkeys"
                                                ComboBox28.Text = "Latin Sun dead keys"
                                            Case "lv_tilde"
                                                ComboBox28.Text = "Latin Tilde variant"
                                            Case "latam"
                                                ComboBox28.Text = "Latin American"
                                            Case "no"
                                                ComboBox28.Text = "Norwegian"
                                            Case "no_ami_nodeadkeys"
                                                ComboBox28.Text = "Norwegian Northern Saami, eliminate dead keys"
                                            Case "no_dvorak"
                                                ComboBox28.Text = "Norwegian Dvorak"
                                            Case "no_nodeadkeys"
                                                ComboBox28.Text = "Norwegian Eliminate dead keys"
                                            Case "no_ami"
                                                ComboBox28.Text = "Norwegian Northern Saami"
                                            Case "pk"
                                                ComboBox28.Text = "Pakistan"
                                            Case "pl"
                                                ComboBox28.Text = "Polish Programmers"
                                            Case "pl_qwertz"
                                                ComboBox28.Text = "Polish QWERTZ"
                                            Case "pl_dvorak"
                                                ComboBox28.Text = "Polish Dvorak"
                                            Case "pl_dvorak_altquotes"
                                                ComboBox28.Text = "Polish Dvorak, Polish quotes on key '1/!'"
                                            Case "pt_dvorak_quotes"
                                                ComboBox28.Text = "Polish Dvorak, Polish quotes on quotemark key"
                                            Case "pt"
                                                ComboBox28.Text = "Portuguese"
                                            Case "pt_nodeadkeys"
                                                ComboBox28.Text = "Portuguese Eliminate dead keys"
                                            Case "pt_sundeadkeys"
                                                ComboBox28.Text = "Portuguese Sun dead keys"
                                            Case "ro_std"
                                                ComboBox28.Text = "Romanian Standard"
                                            Case "ro_winkeys"
                                                ComboBox28.Text = "Romanian Winkeys"
                                            Case "ru"
                                                ComboBox28.Text = "Russian"
                                            Case "ru_phonetic"
                                                ComboBox28.Text = "Russian Phonetic"
                                            Case "ru_typewriter"
                                                ComboBox28.Text = "Russian Typewriter"
                                            Case "cs_yz"
                                                ComboBox28.Text = "Serbian Z and ZHE swapped"
                                            Case "cs_latin"
                                                ComboBox28.Text = "Serbian Latin"
                                            Case "cs_latinyz"
                                                ComboBox28.Text = "Serbian Latin qwerty"
                                            Case "cs_latinunicode"
                                                ComboBox28.Text = "Serbian Latin Unicode"
                                            Case "cs_latinunicodeyz"
                                                ComboBox28.Text = "Serbian Latin Unicode qwerty"
                                            Case "cs_latinalternatequotes"
                                                ComboBox28.Text = "Serbian Latin with guillemots"
                                            Case "cs_alternatequotes"
                                                ComboBox28.Text = "Serbian With guillemots"
                                            Case "si_alternatequotes"
                                                ComboBox28.Text = "Slovakian Use guillemots for quotes"
                                            Case "si_unicode"
                                                ComboBox28.Text = "Slovakian Use Slovenian digraphs"
                                            Case "si_unicodeus"
                                                ComboBox28.Text = "Slovakian US keyboard with Slovenian digraphs"
                                            Case "si_us"
                                                ComboBox28.Text = "Slovakian US keyboard with Slovenian letters"
                                            Case "si"
                                                ComboBox28.Text = "Slovenian"
                                            Case "es"
                                                ComboBox28.Text = "Spanish"
                                            Case "es_sundeadkeys"
                                                ComboBox28.Text = "Spanish Sun dead keys"
                                            Case "es_dvorak"
                                                ComboBox28.Text = "Spanish Dvorak"
                                            Case "es_nodeadkeys"
                                                ComboBox28.Text = "Spanish Eliminate dead keys"
                                            Case "lk_tam_tab"
                                                ComboBox28.Text = "Sri Lanka Tamil TAB typewriter"
                                            Case "lk_tam_unicode"
                                                ComboBox28.Text = "Sri Lanka Tamil Unicode"
                                            Case "se"
                                                ComboBox28.Text = "Swedish"
                                            Case "se_dvorak"
                                                ComboBox28.Text = "Swedish Dvorak"
                                            Case "se_nodeadkeys"
                                                ComboBox28.Text = "Swedish Eliminate dead keys"
                                            Case "se_ami"
                                                ComboBox28.Text = "Swedish Nothern Saami"
                                            Case "se_rus"
                                                ComboBox28.Text = "Swedish Russian phonetic"
                                            Case "se_rus_nodeadkeys"
                                                ComboBox28.Text = "Swedish Russian phonetic, eliminate dead keys"
                                            Case "ch_fr"
                                                ComboBox28.Text = "Swiss French"
                                            Case "ch_fr_nodeadkeys"
                                                ComboBox28.Text = "Swiss French, eliminate dead keys"
                                            Case "ch_fr_sundeadkeys"
                                                ComboBox28.Text = "Swiss French, Sun dead keys"
                                            Case "de_ch"
                                                ComboBox28.Text = "Swiss German"
                                            Case "ch_de_nodeadkeys"
                                                ComboBox28.Text = "Swiss German, eliminate dead keys"
                                            Case "ch_de_sundeadkeys"
                                                ComboBox28.Text = "Swiss German, Sun dead keys"
                                            Case "sy_syc"
                                                ComboBox28.Text = "Syriac"
                                            Case "sy_syc_phonetic"
                                                ComboBox28.Text = "Syriac Phonetic"
                                            Case "tj"
                                                ComboBox28.Text = "Tajikistan"
                                            Case "th"
                                                ComboBox28.Text = "Thai"
                                            Case "th_pat"
                                                ComboBox28.Text = "Thai Pattacode"
                                            Case "th_tis"
                                                ComboBox28.Text = "Thai TIS-820.2538"
                                            Case "tr_f"
                                                ComboBox28.Text = "Turkish F"
                                            Case "tr"
                                                ComboBox28.Text = "Turkish Q"
                                            Case "tr_alt"
                                                ComboBox28.Text = "Turkish Alt-Q"
                                            Case "ua_phonetic"
                                                ComboBox28.Text = "Ukraine Phonetic"
                                            Case "ua_rstu"
                                                ComboBox28.Text = "Ukraine Standard RSTU"
                                            Case "ua_rstu_ru"
                                                ComboBox28.Text = "Ukraine Standard RSTU on Russian layout"
                                            Case "ua_typewriter"
                                                ComboBox28.Text = "Ukraine Typewriter"
                                            Case "ua_winkeys"
                                                ComboBox28.Text = "Ukraine Winkeys"
                                            Case "gb"
                                                ComboBox28.Text = "United Kingdom"
                                            Case "gb_intl"
                                                ComboBox28.Text = "United Kingdom International (with dead keys)"
                                            Case "gb_dvorak"
                                                ComboBox28.Text = "United Kingdom Dvorak"
                                            Case "us"
                                                ComboBox28.Text = "United Stated English"
                                            Case "us_dvorak"
                                                ComboBox28.Text = "United Stated Dvorak"
                                            Case "us_intl"
                                                ComboBox28.Text = "United States International"
                                            Case "us_rus"
                                                ComboBox28.Text = "United Stated Russian phonetic"
                                            Case "uz"
                                                ComboBox28.Text = "Uzbekistan"
                                            Case "vn"
                                                ComboBox28.Text = "Vietnam"
                                        End Select
                                        ComboBox28.Refresh()
                                    End If
                                    ' Locale codes are compared in lower case, and the line was
                                    ' lower-cased earlier, so "de_DE.UTF-8" in the file matches
                                    ' "de_de.utf-8". Other locales leave ComboBox29 unchanged.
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
                                    ' bannermsg is repeated here so that it works as the last pair
                                    ' on a line as well as in the middle.
                                    If key = "bannermsg" Then
                                        TextBox33.Text = value
                                    End If
                                    ' The digits 0 to 2 map to labels; any other value leaves
                                    ' ComboBox41's text as it was, and the combo is still
                                    ' refreshed.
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
                                    ' mouseswap maps "0" and "1" to No and Yes; other values leave
                                    ' ComboBox42 unchanged.
                                    If key = "mouseswap" Then
                                        Select Case value
                                            Case "0"
                                                ComboBox42.Text = "No"
                                            Case "1"
                                                ComboBox42.Text = "Yes"
                                        End Select
                                        ComboBox42.Refresh()
                                    End If
                                    ' repeatdelay digits 0 to 7 map in order to the eight delay
                                    ' labels, so "2" shows the default "1/3 (default)". Other
                                    ' values leave ComboBox43 unchanged.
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
                                    ' repeatrate uses the same three labels as mousespeed, keyed
                                    ' by "0" to "2".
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
                                    ' mouselocate ticks CheckBox8 on presence alone, whatever the
                                    ' value.
                                    If key = "mouselocate" Then
                                        CheckBox8.Checked = True
                                    End If
                                    ' The serial group is repeated from the middle-part group so
                                    ' that the last pair on a serial line is also recognised.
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

                                    ' The beep, audio and mic volumes are set through Text rather
                                    ' than Value, unlike opacity, screensaver and cycledelay,
                                    ' which assign Value directly.
                                    If key = "beepvolume" Then
                                        NumericUpDown1.Text = value
                                        NumericUpDown1.Refresh()
                                    End If
                                    If key = "beepduration" Then
                                        TextBox49.Text = value
                                    End If
                                    If key = "beeppitch" Then
                                        TextBox50.Text = value

                                    End If
                                    If key = "audiovolume" Then
                                        NumericUpDown2.Text = value
                                        NumericUpDown2.Refresh()
                                    End If
                                    ' audiomute and micmute tick their boxes only for the exact
                                    ' value "yes".
                                    If key = "audiomute" Then
                                        If value = "yes" Then
                                            CheckBox12.Checked = True
                                        End If
                                    End If
                                    If key = "micvolume" Then
                                        NumericUpDown4.Text = value
                                        NumericUpDown4.Refresh()
                                    End If
                                    If key = "micmute" Then
                                        If value = "yes" Then
                                            CheckBox18.Checked = True
                                        End If
                                    End If
                                    ' vda
                                    If key = "certs" Then
                                        TextBox34.Text = value
                                    End If
                                    If key = "include" Then
                                        TextBox42.Text = value
                                    End If
                                    If key = "vdaport" Then
                                        TextBox46.Text = value
                                    End If
                                    If key = "tcxusbvirtualize" Then
                                        If value = "yes" Then
                                            CheckBox23.Checked = True
                                        End If
                                    End If
                                    If key = "tcxlicensekeys" Then
                                        TextBox41.Text = value
                                    End If
                                    If key = "newaddons" Then
                                        TextBox44.Text = value
                                    End If
                                    If key = "removeaddons" Then
                                        TextBox45.Text = value
                                    End If
                                    ' displaysettings
                                    If key = "displaysettings" Then
                                        value = value.Replace(" ;", "")
                                        Dim displayline() As String = value.Split(" ".ToCharArray)
                                        Dim z As Integer = displayline.GetUpperBound(0)
                                        If z = 2 Then
                                            ComboBox56.Text = displayline(1)
                                            ComboBox56.Refresh()
                                            ComboBox24.Text = displayline(2)
                                            ComboBox24.Refresh()
                                        ElseIf z = 5 Then
                                            ComboBox56.Text = displayline(1)
                                            ComboBox56.Refresh()
                                            ComboBox24.Text = displayline(2)
                                            ComboBox24.Refresh()
                                            ComboBox58.Text = displayline(4)
                                            ComboBox58.Refresh()
                                            ComboBox59.Text = displayline(5)
                                            ComboBox59.Refresh()
                                        ElseIf z = 6 Then
                                            ComboBox56.Text = displayline(1)
                                            ComboBox56.Refresh()
                                            ComboBox24.Text = displayline(2)
                                            ComboBox24.Refresh()
                                            ComboBox58.Text = displayline(4)
                                            ComboBox58.Refresh()
                                            ComboBox59.Text = displayline(5)
                                            ComboBox59.Refresh()
                                            ComboBox57.Text = displayline(6)
                                            ComboBox57.Refresh()
                                        End If
                                    End If
                                    ' deskcolor follows the same token rule as in the middle-part
                                    ' copy: either one token, or at least three.
                                    If key = "deskcolor" Then
                                        Dim deskcolor() As String
                                        deskcolor = value.Split(" ".ToCharArray)
                                        Dim i1 As Integer = deskcolor.GetUpperBound(0)
                                        If i1 = 0 Then
                                            TextBox25.Text = deskcolor(i1)
                                        Else
                                            TextBox25.Text = deskcolor(0)
                                            ComboBox1.Text = deskcolor(1)
                                            TextBox43.Text = deskcolor(2)
                                        End If
                                    End If
                                    If key = "desktop" Then
                                        TextBox35.Text = value
                                    End If
                                    If key = "desktoptaskbar" Then
                                        ComboBox9.Text = value
                                        ComboBox9.Refresh()
                                    End If
                                    If key = "autohide" Then
                                        CheckBox2.Checked = True
                                    End If
                                    If key = "layout" Then
                                        ComboBox32.Text = value
                                        ComboBox32.Refresh()
                                    End If

                                    If key = "opacity" Then
                                        NumericUpDown7.Value = value
                                    End If
                                    ' desktopmode maps the short codes "ce" and "dt" to labels;
                                    ' any other value leaves ComboBox156 unchanged.
                                    If key = "desktopmode" Then
                                        Select Case value
                                            Case "ce"
                                                ComboBox156.Text = "CE Mode"
                                            Case "dt"
                                                ComboBox156.Text = "Normal Desktop Mode"
                                        End Select
                                        ComboBox156.Refresh()
                                    End If
                                    ' Only 8, 16 and 24 map to a colour depth label in ComboBox11.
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
                                    ' bootsplash is recognised only as the last pair on its line.
                                    If key = "bootsplash" Then
                                        TextBox22.Text = value
                                    End If

                                    If key = "screensaver" Then
                                        NumericUpDown5.Value = value
                                    End If
                                    If key = "lockterminal" Then
                                        CheckBox20.Checked = True
                                    End If
                                    If key = "softsaver" Then
                                        CheckBox21.Checked = True
                                    End If
                                    If key = "logoutbutton" Then
                                        CheckBox1.Checked = True
                                    End If
                                    If key = "type" Then
                                        TextBox40.Text = value
                                    End If
                                    If key = "cycledelay" Then
                                        NumericUpDown6.Value = value
                                    End If
                                    ' timeserver and timeformat are recognised only as the last
                                    ' pair on their line.
                                    If key = "timeserver" Then
                                        TextBox24.Text = value
                                    End If
                                    If key = "timeformat" Then
                                        ComboBox13.Text = value
                                        ComboBox13.Refresh()
                                    End If
                                    ' The timezone handling repeats the middle-part copy, so a
                                    ' timezone pair works in either position on a line.
                                    If key = "timezone" Then
                                        Dim timezone() As String
                                        timezone = value.Split("/".ToCharArray)
                                        Dim i1 As Integer
                                        For i1 = 0 To timezone.GetUpperBound(0)
                                            If i1 = 0 Then
                                                ComboBox14.Text = timezone(i1)
                                            End If
                                            If i1 = 1 Then
                                                Select Case ComboBox14.Text
                                                    Case "Africa"
                                                        ComboBox10.Visible = True
                                                        ComboBox10.Text = timezone(i1)
                                                    Case "America"
                                                        ComboBox15.Visible = True
                                                        ComboBox15.Text = timezone(i1)
                                                    Case "Antarctica"
                                                        ComboBox12.Visible = True
                                                        ComboBox12.Text = timezone(i1)
                                                    Case "Arctic"
                                                        ComboBox16.Visible = True
                                                        ComboBox16.Text = timezone(i1)
                                                    Case "Asia"
                                                        ComboBox17.Visible = True
                                                        ComboBox17.Text = timezone(i1)
                                                    Case "Atlantic"
                                                        ComboBox18.Visible = True
                                                        ComboBox18.Text = timezone(i1)
                                                    Case "Australia"
                                                        ComboBox25.Visible = True
                                                        ComboBox25.Text = timezone(i1)
                                                    Case "Brazil"
                                                        ComboBox52.Visible = True
                                                        ComboBox52.Text = timezone(i1)
                                                    Case "Canada"
                                                        ComboBox45.Visible = True
                                                        ComboBox45.Text = timezone(i1)
                                                    Case "Chile"
                                                        ComboBox53.Visible = True
                                                        ComboBox53.Text = timezone(i1)
                                                    Case "Europe"
                                                        ComboBox40.Visible = True
                                                        ComboBox40.Text = timezone(i1)
                                                    Case "Indian"
                                                        ComboBox31.Visible = True
                                                        ComboBox31.Text = timezone(i1)
                                                    Case "Mexico"
                                                        ComboBox54.Visible = True
                                                        ComboBox54.Text = timezone(i1)
                                                    Case "Mideast"
                                                        ComboBox55.Visible = True
                                                        ComboBox55.Text = timezone(i1)
                                                    Case "Pacific"
                                                        ComboBox27.Visible = True
                                                        ComboBox27.Text = timezone(i1)
                                                    Case "US"
                                                        ComboBox26.Visible = True
                                                        ComboBox26.Text = timezone(i1)
                                                End Select
                                            End If
                                            If i1 = 2 Then
                                                ComboBox48.Text = timezone(i1)
                                            End If

                                        Next
                                    End If

                                    If key = "ethernetspeed" Then
                                        ComboBox2.Text = value
                                        ComboBox2.Refresh()
                                    End If
                                    ' signon and autologin are repeated from the middle-part
                                    ' group, and again the later of the two in the file decides
                                    ' ComboBox47.
                                    If key = "signon" Or key = "autologin" Then
                                        If value = "yes" Or value = "1" Then
                                            ComboBox47.Text = "yes"
                                        End If
                                        If value = "no" Or value = "0" Then
                                            ComboBox47.Text = "no"
                                        End If
                                        If value <> "" And value <> "no" Or value <> "yes" Then
                                            ComboBox47.Text = value
                                        End If
                                        ComboBox47.Refresh()
                                    End If
                                    If key = "autologin_countdown" Then
                                        TextBox48.Text = value
                                    End If
                                    ' Two reserved values tick one of two boxes; any other text is
                                    ' taken as a user name and written to TextBox38.
                                    If key = "defaultuser" Then
                                        Select Case value
                                            Case "use_last_logon"
                                                CheckBox221.Checked = True
                                            Case "use_blank_logon"
                                                CheckBox220.Checked = True
                                            Case Else
                                                TextBox38.Text = value
                                        End Select
                                    End If
                                    ' addtoetchosts and the password keys are copied into their
                                    ' text boxes as read, and the earlier lower-casing applies to
                                    ' them as well.
                                    If key = "addtoetchosts" Then
                                        TextBox8.Text = value
                                    End If
                                    If key = "changeadminpassword" Then
                                        TextBox6.Text = value
                                    End If
                                    If key = "changeguestpassword" Then
                                        TextBox12.Text = value
                                    End If
                                    If key = "changerootpassword" Then
                                        TextBox26.Text = value
                                    End If
                                    If key = "changethinuserpassword" Then
                                        TextBox30.Text = value
                                    End If
                                    If key = "defaultpassword" Then
                                        TextBox37.Text = value
                                    End If

                                    If key = "terminalname" Then
                                        TextBox20.Text = value
                                    End If
                                    ' enablevda, disablevnc, vncprompt and permitsshrootlogin tick
                                    ' their boxes only for the exact value "yes".
                                    If key = "enablevda" Then
                                        If value = "yes" Then
                                            CheckBox26.Checked = True
                                        End If
                                    End If
                                    If key = "disablevnc" Then
                                        If value = "yes" Then
                                            CheckBox10.Checked = True
                                        End If
                                    End If
                                    ' usepasswd=yes and vncauthtypes=vnc both tick CheckBox6, so
                                    ' either one alone is enough.
                                    If key = "usepasswd" Then
                                        If value = "yes" Then
                                            CheckBox6.Checked = True
                                        End If
                                    End If
                                    If key = "vncauthtypes" Then
                                        If value = "vnc" Then
                                            CheckBox6.Checked = True
                                        End If
                                    End If
                                    If key = "vncpasswd" Then
                                        TextBox36.Text = value
                                    End If
                                    If key = "vncprompt" Then
                                        If value = "yes" Then
                                            CheckBox16.Checked = True
                                        End If
                                    End If
                                    If key = "permitsshrootlogin" Then
                                        If value = "yes" Then
                                            CheckBox19.Checked = True
                                        End If
                                    End If
                                    If key = "network.eth0.mtu" Then
                                        TextBox51.Text = value
                                    End If
                                    If key = "xfontservers" Then
                                        TextBox5.Text = value
                                    End If

                                    ' The printer handling repeats the middle-part copy. A line
                                    ' with only "printer=lpd" sets the network type and reads no
                                    ' attributes.
                                    If key = "printer" Then
                                        If value = "com1" Or value = "com2" Or value = "lpt1" Or value = "lpt2" Then
                                            ComboBox30.Text = value.ToUpper
                                            printertyp = "local"
                                        ElseIf value = "lpd" Then
                                            printertyp = "netz"
                                        ElseIf value = "smbprinter" Then
                                            ComboBox29.Text = value.ToUpper
                                            printertyp = "smb"
                                        ElseIf value = "JetDirectPrinter" Then
                                            ComboBox29.Text = value.ToUpper
                                            printertyp = "jet"
                                        End If
                                    End If

                                    ' Here the final pair of a printer line is handled under the
                                    ' current printertyp, as in the enable step of the middle-part
                                    ' trace.
                                    If line(0) = "printer" Then
                                        If printertyp = "local" Then
                                            If key = "name" Then
                                                TextBox32.Text = value
                                            End If

                                            If key = "modelid" Then
                                                TextBox31.Text = value
                                            End If

                                            If key = "enable" Then
                                                CheckBox28.Checked = True
                                            End If
                                            If key = "enablelpd" Then
                                                CheckBox29.Checked = True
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
                                            If key = "enable" Then
                                                CheckBox27.Checked = True
                                            End If
                                            If key = "enablelpd" Then
                                                CheckBox5.Checked = True
                                            End If

                                        End If

                                    End If

                                    ' The jetdirectprinter value and its final attribute pair are
                                    ' handled here, just as in the middle-part copy.
                                    If key = "jetdirectprinter" Then
                                        TextBox204.Text = value
                                    End If

                                    If line(0) = "jetdirectprinter" Then

                                        If key = "name" Then
                                            TextBox203.Text = value
                                        End If
                                        If key = "modelid" Then
                                            TextBox202.Text = value
                                        End If

                                        If key = "enable" Then
                                            CheckBox91.Checked = True
                                        End If
                                        If key = "enablelpd" Then
                                            CheckBox22.Checked = True
                                        End If

                                    End If

                                    ' The wireless keys are repeated so that the last pair of a
                                    ' wireless line is also recognised.
                                    If key = "device" Then
                                        ComboBox79.Text = value
                                        ComboBox79.Refresh()
                                    End If
                                    If key = "mode" Then
                                        ComboBox7.Text = value
                                        ComboBox7.Refresh()
                                    End If
                                    If key = "ssid" Then
                                        TextBox14.Text = value
                                    End If
                                    If key = "channel" Then
                                        ComboBox5.Text = value
                                        ComboBox5.Refresh()
                                    End If
                                    If key = "wepkey" Then
                                        ComboBox6.Text = value
                                        ComboBox6.Refresh()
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

                                    ' icabrowsing and httpbrowsing at line level set global
                                    ' combos; a connect=ica block reads its own httpbrowsing into
                                    ' the session instead.
                                    If key = "icabrowsing" Then
                                        ComboBox8.Text = value
                                        ComboBox8.Refresh()
                                    End If
                                    If key = "httpbrowsing" Then
                                        ComboBox4.Text = value
                                        ComboBox4.Refresh()
                                    End If
                                    ' seamless ticks CheckBox11 on presence alone, whatever the
                                    ' value.
                                    If key = "seamless" Then
                                        CheckBox11.Checked = True
                                    End If
                                    If key = "alternate" Then
                                        ' The line was already lower-cased, so ToLower changes
                                        ' nothing here, and "YES" in the file matches as well.
                                        If value.ToLower = "yes" Then
                                            CheckBox25.Checked = True
                                        End If
                                    End If
                                    If key = "icaenhancedaudio" Then
                                        If value.ToLower = "yes" Then
                                            CheckBox30.Checked = True
                                        End If
                                    End If
                                    If key = "icamultimedia" Then
                                        If value.ToLower = "yes" Then
                                            CheckBox31.Checked = True
                                        End If
                                    End If
                                    ' pnliteserver and mpserver are copied as read into their text
                                    ' boxes.
                                    If key = "pnliteserver" Then
                                        TextBox13.Text = value
                                    End If
                                    If key = "mpserver" Then
                                        TextBox4.Text = value
                                    End If
                                    ' mousesendscontrolv, icamultifarm and disabledomain tick
                                    ' their boxes only for the exact value "yes".
                                    If key = "mousesendscontrolv" Then
                                        If value = "yes" Then
                                            CheckBox9.Checked = True
                                        End If
                                    End If
                                    If key = "icamultifarm" Then
                                        If value = "yes" Then
                                            CheckBox3.Checked = True
                                        End If
                                    End If
                                    If key = "disabledomain" Then
                                        If value = "yes" Then
                                            CheckBox4.Checked = True
                                        End If
                                    End If
                                    If key = "domainlist" Then
                                        TextBox10.Text = value
                                    End If
                                    If key = "stopwatchmin" Then
                                        TextBox11.Text = value
                                    End If
                                    ' icadenyusb "yes" shows Deny and "no" shows Allow; any other
                                    ' value leaves ComboBox94 unchanged.
                                    If key = "icadenyusb" Then
                                        If value = "yes" Then
                                            ComboBox94.Text = "Deny"
                                            ComboBox94.Refresh()
                                        ElseIf value = "no" Then
                                            ComboBox94.Text = "Allow"
                                            ComboBox94.Refresh()
                                        End If
                                    End If
                                    ' icaproxyhost and icaproxytype at line level fill global
                                    ' controls; inside an ICA block the same keys fill the
                                    ' session.
                                    If key = "icaproxyhost" Then
                                        TextBox317.Text = value
                                    End If
                                    If key = "icaproxytype" Then
                                        ComboBox3.Text = value
                                        ComboBox3.Refresh()
                                    End If
                                    If key = "transparentkeypassthrough" Then
                                        ComboBox92.Text = value
                                        ComboBox92.Refresh()
                                    End If
                                    ' Hotkey N's char and shift keys fill a descending pair of
                                    ' combos, from ComboBox91/90 for hotkey 1 down to
                                    ' ComboBox62/61 for hotkey 15, with ComboBox79 skipped. Shift
                                    ' values are shown upper-cased.
                                    If key = "hotkey1char" Then
                                        ComboBox91.Text = value
                                        ComboBox91.Refresh()
                                    End If
                                    If key = "hotkey1shift" Then
                                        ComboBox90.Text = value.ToUpper
                                        ComboBox90.Refresh()
                                    End If
                                    If key = "hotkey2char" Then
                                        ComboBox89.Text = value
                                        ComboBox89.Refresh()
                                    End If
                                    If key = "hotkey2shift" Then
                                        ComboBox88.Text = value.ToUpper
                                        ComboBox88.Refresh()
                                    End If
                                    If key = "hotkey3char" Then
                                        ComboBox87.Text = value
                                        ComboBox87.Refresh()
                                    End If
                                    If key = "hotkey3shift" Then
                                        ComboBox86.Text = value.ToUpper
                                        ComboBox86.Refresh()
                                    End If
                                    If key = "hotkey4char" Then
                                        ComboBox85.Text = value
                                        ComboBox85.Refresh()
                                    End If
                                    If key = "hotkey4shift" Then
                                        ComboBox84.Text = value.ToUpper
                                        ComboBox84.Refresh()
                                    End If
                                    If key = "hotkey5char" Then
                                        ComboBox83.Text = value
                                        ComboBox83.Refresh()
                                    End If
                                    If key = "hotkey5shift" Then
                                        ComboBox82.Text = value.ToUpper
                                        ComboBox82.Refresh()
                                    End If
                                    If key = "hotkey6char" Then
                                        ComboBox81.Text = value
                                        ComboBox81.Refresh()
                                    End If
                                    If key = "hotkey6shift" Then
                                        ComboBox80.Text = value.ToUpper
                                        ComboBox80.Refresh()
                                    End If
                                    If key = "hotkey7char" Then
                                        ComboBox78.Text = value.ToUpper
                                        ComboBox78.Refresh()
                                    End If
                                    If key = "hotkey7shift" Then
                                        ComboBox77.Text = value.ToUpper
                                        ComboBox77.Refresh()
                                    End If
                                    If key = "hotkey8char" Then
                                        ComboBox76.Text = value
                                        ComboBox76.Refresh()
                                    End If
                                    If key = "hotkey8shift" Then
                                        ComboBox75.Text = value.ToUpper
                                        ComboBox75.Refresh()
                                    End If
                                    If key = "hotkey9char" Then
                                        ComboBox74.Text = value
                                        ComboBox74.Refresh()
                                    End If
                                    If key = "hotkey9shift" Then
                                        ComboBox73.Text = value.ToUpper
                                        ComboBox73.Refresh()
                                    End If
                                    If key = "hotkey10char" Then
                                        ComboBox72.Text = value
                                        ComboBox72.Refresh()
                                    End If
                                    If key = "hotkey10shift" Then
                                        ComboBox71.Text = value.ToUpper
                                        ComboBox71.Refresh()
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

                                    '***************************************************************ICA***************************************************************************************

                                    If line_in_file = "connect=ica \" Then
                                        linux_ica_open = True
                                        ' The block reads its own lines from the shared reader, so
                                        ' these lines never pass through the outer parsing.
                                        line_in_file = objReader.ReadLine()
                                        line_in_file = line_in_file.Replace(Chr(34), vbNullString)
                                        ' A new session object is made for each block, so each
                                        ' connect=ica block yields exactly one entry.
                                        io = New ica
                                        ' In VB, a String compared with = Nothing is also true for
                                        ' an empty string, so a blank line becomes "aa" too. "aa"
                                        ' has no trailing backslash, so it closes the block, and
                                        ' it keeps Substring(Len - 1) off an empty string.
                                        If line_in_file = Nothing Then
                                            line_in_file = "aa"
                                        End If
                                        ' Trailing spaces are stripped so that a line ending in "\
                                        ' " still counts as continued, because the end test below
                                        ' looks at the very last character.
                                        Do Until line_in_file.EndsWith(" ") = False
                                            line_in_file = line_in_file.Substring(0, Len(line_in_file) - 1)
                                        Loop
                                        schleife_verlassen = False
                                        Do Until schleife_verlassen = True
                                            ' The block ends on the first line whose last
                                            ' character is not a backslash, or on a localcopy=yes
                                            ' or localcopy=no line even if it ends with one. The
                                            ' ending line itself is still parsed below before the
                                            ' loop stops.
                                            If line_in_file.Substring(Len(line_in_file) - 1) <> "\" Or line_in_file = "localcopy=yes" Or line_in_file = "localcopy=no" Then
                                                schleife_verlassen = True
                                            End If
                                            ' A comment line inside the block is not parsed, but
                                            ' the end test above has already looked at it, so a
                                            ' comment without a trailing backslash ends the block.
                                            If Not line_in_file.StartsWith(";") And Not line_in_file.StartsWith("#") Then
                                                ' This block removes quotes but does not lower-case
                                                ' the line, so values such as host or description
                                                ' keep the case used in the file. Keys are
                                                ' lower-cased separately.
                                                line_in_file = line_in_file.Replace(Chr(34), vbNullString)
                                                line = line_in_file.Split("=".ToCharArray)
                                                line(o) = line(o).Trim
                                                key = line(0)
                                                key = key.ToLower.Replace(Chr(34), vbNullString)
                                                ' x still holds 1 from the outer For, so value is
                                                ' the text between the first and second "=" of this
                                                ' line. A value that itself contains "=" is cut
                                                ' there.
                                                value = line(x)
                                                ' The " \" continuation marker is removed, so
                                                ' "host=srv1 \" gives "srv1".
                                                value = value.Replace(" \", "")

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
                                                ' noreducer, lowband and localcopy set their flags
                                                ' only for "yes"; any other value leaves the flag as
                                                ' the new object has it.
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
                                                ' Drive and COM port lists inside a block are
                                                ' re-split from the whole line, because value holds
                                                ' only the text up to the first comma-free "=" cut.
                                                If key = "icadrives" Or key = "icacomports" Then
                                                    Dim languageoption As String
                                                    ' languageoption comes from the line that was not
                                                    ' lower-cased, so it keeps the file's
                                                    ' capitalisation, and the suffixed keys below are
                                                    ' compared in that case.
                                                    languageoption = line_in_file.Substring(0, line_in_file.IndexOf("="))
                                                    ' As in the line-level list, "=" becomes "," and the
                                                    ' continuation marker is removed, so
                                                    ' "ICADrives=d,/mnt,rw,/home \" gives the items d,
                                                    ' /mnt, rw and /home.
                                                    line = line_in_file.Substring(languageoption.Length + 1).Replace("=", ",").Replace(" \", "").Split(",".ToCharArray)
                                                    Dim z As Integer
                                                    For z = 0 To line.GetUpperBound(0)
                                                        line(z) = line(z).Trim
                                                        pos = line(z).LastIndexOf("=")
                                                        key = languageoption & IIf(z = 0, "", z.ToString)
                                                        value = line(z).Substring(pos + 1)
                                                        ' The items map by position to drive, device, access
                                                        ' and basedir for drives, and to comport and
                                                        ' comdevice for COM ports.
                                                        If key = "ICADrives" Then
                                                            io.drive = value
                                                        End If
                                                        If key = "ICADrives1" Then
                                                            io.device = value
                                                        End If
                                                        If key = "ICADrives2" Then
                                                            io.access = value
                                                        End If
                                                        If key = "ICADrives3" Then
                                                            io.basedir = value
                                                        End If
                                                        If key = "ICAComports" Then
                                                            io.comport = value
                                                        End If
                                                        If key = "ICAComports1" Then
                                                            io.comdevice = value
                                                        End If
                                                    Next
                                                End If
                                                If key = "httpbrowsing" Then
                                                    io.linuxhttpbrowsing = value
                                                End If
                                                ' startmenu and desktop count only the value "1";
                                                ' CBool("1") is True, so showdesktop becomes True.
                                                If key = "startmenu" Then
                                                    If value = "1" Then
                                                        io.showmenu = True
                                                    End If
                                                End If
                                                If key = "desktop" Then
                                                    If value = "1" Then
                                                        io.showdesktop = CBool(value)
                                                    End If
                                                End If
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

                                                If key = "stopwatchmin" Then
                                                    io.overscroll = value
                                                End If
                                                If key = "icaproxyhost" Then
                                                    io.proxyserver = value
                                                End If
                                                If key = "icaproxytype" Then
                                                    io.proxytype = value
                                                End If
                                                ' A localcopy line also ends the block through the
                                                ' end test above, so any settings after it belong to
                                                ' the outer parse.
                                                If key = "localcopy" Then
                                                    If value = "yes" Then
                                                        io.localcopy = True
                                                    End If
                                                End If



                                            End If
                                            ' This read is the read-ahead. When the loop stops,
                                            ' the line after the block stays in line_in_file for
                                            ' the outer loop to parse.
                                            line_in_file = objReader.ReadLine()
                                            ' Quotes are removed only from a non-empty line; an
                                            ' empty line or the end of file becomes the "aa"
                                            ' marker on the next step.
                                            If line_in_file <> Nothing Then
                                                line_in_file = line_in_file.Replace(Chr(34), vbNullString)
                                            End If
                                            If line_in_file = Nothing Then
                                                line_in_file = "aa"
                                            End If
                                            ' The same trailing-space strip as before the loop, so
                                            ' the next end test sees the real last character.
                                            Do Until line_in_file.EndsWith(" ") = False
                                                line_in_file = line_in_file.Substring(0, Len(line_in_file) - 1)
                                            Loop
                                        Loop

                                        ' The row text is the counter plus a dot, for example
                                        ' "1.", with description, host and application as
                                        ' sub-items; the row starts checked.
                                        Dim icaitem As New ListViewItem(licasessioncounter & ".")
                                        icaitem.Checked = True
                                        icaitem.SubItems.Add(io.description)
                                        icaitem.SubItems.Add(io.host)
                                        icaitem.SubItems.Add(io.application)
                                        ' item1 is kept outside this method and ends up holding
                                        ' the last row added by any block.
                                        item1 = icaitem
                                        ' The session object and its row are added in the same
                                        ' step, so for rows added here the list order matches
                                        ' ListView1.
                                        globalv7icaArray.Add(io)
                                        ListView1.Items.AddRange(New ListViewItem() {item1})
                                        ' linux_ica_index is set to the number just used, and the
                                        ' counter moves on, so after the first block the index is
                                        ' 1 and the counter is 2.
                                        linux_ica_index = licasessioncounter
                                        licasessioncounter = licasessioncounter + 1
                                    End If
                                    ' rdpclipboard and rdpdrivemap at line level tick global boxes
                                    ' only for "yes".
                                    If key = "rdpclipboard" Then
                                        If value = "yes" Then
                                            CheckBox33.Checked = True
                                        End If
                                    End If
                                    If key = "rdpdrivemap" Then
                                        If value = "yes" Then
                                            CheckBox34.Checked = True
                                        End If
                                    End If
                                    ' The RDP block follows the same read-ahead, end-marker and
                                    ' trailing-space rules as the ICA block, and it also keeps
                                    ' values in the file's case.
                                    If line_in_file = "connect=rdp \" Then
                                        linux_rdp_open = True
                                        line_in_file = objReader.ReadLine()
                                        line_in_file = line_in_file.Replace(Chr(34), vbNullString)
                                        ro = New rdp
                                        If line_in_file = Nothing Then
                                            line_in_file = "aa"
                                        End If
                                        Do Until line_in_file.EndsWith(" ") = False
                                            line_in_file = line_in_file.Substring(0, Len(line_in_file) - 1)
                                        Loop
                                        schleife_verlassen = False
                                        Do Until schleife_verlassen = True
                                            If line_in_file.Substring(Len(line_in_file) - 1) <> "\" Or line_in_file = "localcopy=yes" Or line_in_file = "localcopy=no" Then
                                                schleife_verlassen = True
                                            End If
                                            If Not line_in_file.StartsWith(";") And Not line_in_file.StartsWith("#") Then
                                                line_in_file = line_in_file.Replace(Chr(34), vbNullString)
                                                line = line_in_file.Split("=".ToCharArray)
                                                line(o) = line(o).Trim
                                                key = line(0)
                                                key = key.ToLower.Replace(Chr(34), vbNullString)
                                                value = line(x)
                                                value = value.Replace(" \", "")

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
                                                ' autoconnect is stored in lxautoconnect on the RDP
                                                ' object.
                                                If key = "autoconnect" Then
                                                    If value = "yes" Then
                                                        ro.lxautoconnect = True
                                                    End If
                                                End If
                                                ' reconnect is stored only when it is "yes", while
                                                ' reconnectseconds always writes the same field, so
                                                ' whichever of the two comes later in the block
                                                ' decides.
                                                If key = "reconnect" Then
                                                    If value = "yes" Then
                                                        ro.reconnect = value
                                                    End If
                                                End If
                                                If key = "reconnectseconds" Then
                                                    ro.reconnect = value
                                                End If
                                                ' encryption sets the flag only for the value
                                                ' "none"; other values leave it unchanged.
                                                If key = "encryption" Then
                                                    If value = "none" Then
                                                        ro.encryption = True
                                                    End If
                                                End If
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
                                                        ro.showdesktop = CBool(value)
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
                                                If key = "smartcard" Then
                                                    If value = "yes" Then
                                                        ro.smartcard = True
                                                    End If
                                                End If
                                                ' sound is stored as text in the audio field, not as
                                                ' a yes/no flag.
                                                If key = "sound" Then
                                                    ro.audio = value
                                                End If
                                                If key = "directory" Then
                                                    ro.directory = value
                                                End If
                                                If key = "lowband" Then
                                                    If value = "yes" Then
                                                        ro.bandwidth = True
                                                    End If
                                                End If
                                                ' The drive list is re-split from the original-case
                                                ' line, like the ICA drives, and its items map by
                                                ' position to drives, device and basedir.
                                                If key = "drives" Then
                                                    Dim languageoption As String
                                                    languageoption = line_in_file.Substring(0, line_in_file.IndexOf("="))
                                                    line = line_in_file.Substring(languageoption.Length + 1).Replace("=", ",").Replace(" \", "").Split(",".ToCharArray)
                                                    For m = 0 To line.GetUpperBound(0)
                                                        line(m) = line(m).Trim
                                                        pos = line(m).LastIndexOf("=")
                                                        key = languageoption & IIf(m = 0, "", m.ToString)
                                                        value = line(m).Substring(pos + 1)
                                                        If key = "Drives" Then
                                                            ro.drives = value
                                                        End If
                                                        If key = "Drives1" Then
                                                            ro.device = value
                                                        End If
                                                        If key = "Drives2" Then
                                                            ro.basedir = value
                                                        End If
                                                    Next
                                                End If

                                                ' comports is split on "=" only, so commas stay
                                                ' inside an item. "comports=com1=/dev/x \" gives
                                                ' com1 for comport and /dev/x for comdevice, with
                                                ' the suffixed key compared in the file's case.
                                                If key = "comports" Then
                                                    Dim languageoption As String
                                                    languageoption = line_in_file.Substring(0, line_in_file.IndexOf("="))
                                                    line = line_in_file.Substring(languageoption.Length + 1).Replace(" \", "").Split("=".ToCharArray)
                                                    For m = 0 To line.GetUpperBound(0)
                                                        line(m) = line(m).Trim
                                                        pos = line(m).LastIndexOf("=")
                                                        key = languageoption & IIf(m = 0, "", m.ToString)
                                                        value = line(m).Substring(pos + 1)
                                                        If key = "comports" Then
                                                            ro.comport = value
                                                        End If
                                                        If key = "comports1" Then
                                                            ro.comdevice = value
                                                        End If
                                                    Next
                                                End If


                                                ' lptports uses the same "=" split, and its first
                                                ' two items go to lptport and lptdevice.
                                                If key = "lptports" Then
                                                    Dim languageoption As String
                                                    languageoption = line_in_file.Substring(0, line_in_file.IndexOf("="))
                                                    line = line_in_file.Substring(languageoption.Length + 1).Replace(" \", "").Split("=".ToCharArray)
                                                    For m = 0 To line.GetUpperBound(0)
                                                        line(m) = line(m).Trim
                                                        pos = line(m).LastIndexOf("=")
                                                        key = languageoption & IIf(m = 0, "", m.ToString)
                                                        value = line(m).Substring(pos + 1)
                                                        If key = "LPTports" Then
                                                            ro.lptport = value
                                                        End If
                                                        If key = "LPTports1" Then
                                                            ro.lptdevice = value
                                                        End If

                                                    Next
                                                End If

                                                If key = "protocol" Then
                                                    ro.protocol = value
                                                End If
                                                If key = "localcopy" Then
                                                    If value = "yes" Then
                                                        ro.localcopy = True
                                                    End If
                                                End If
                                            End If
                                            line_in_file = objReader.ReadLine()
                                            If line_in_file <> Nothing Then
                                                line_in_file = line_in_file.Replace(Chr(34), vbNullString)
                                            End If
                                            If line_in_file = Nothing Then
                                                line_in_file = "aa"
                                            End If
                                            Do Until line_in_file.EndsWith(" ") = False
                                                line_in_file = line_in_file.Substring(0, Len(line_in_file) - 1)
                                            Loop
                                        Loop
                                        ' RDP rows carry only description and host as sub-items
                                        ' and go to ListView2, numbered by the counter that was
                                        ' reset at the start.
                                        Dim rdpitem As New ListViewItem(lrdpsessioncounter & ".")
                                        rdpitem.Checked = True
                                        rdpitem.SubItems.Add(ro.description)
                                        rdpitem.SubItems.Add(ro.host)
                                        item1 = rdpitem
                                        globalv7rdpArray.Add(ro)
                                        ListView2.Items.AddRange(New ListViewItem() {item1})

                                        ' linux_rdp_index takes the number just used, before the
                                        ' counter moves on.
                                        linux_rdp_index = lrdpsessioncounter
                                        lrdpsessioncounter = lrdpsessioncounter + 1
                                    End If
                                    ' browser.homepage and homepage both fill TextBox7, so the
                                    ' later of the two wins. The line-level browser.prefsurl fills
                                    ' TextBox39, while the one inside a browser block belongs to
                                    ' that session.
                                    If key = "browser.homepage" Or key = "homepage" Then
                                        TextBox7.Text = value
                                    End If
                                    If key = "browser.prefsurl" Then
                                        TextBox39.Text = value
                                    End If
                                    ' The browser block lower-cases every line, so description and
                                    ' URL arrive lower-case. It does not strip trailing spaces, so
                                    ' a line whose backslash is followed by a space counts as the
                                    ' block's last line.
                                    If line_in_file = "connect=browser \" Then
                                        linux_ff_open = True
                                        line_in_file = objReader.ReadLine()
                                        line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                        fo = New fire
                                        If line_in_file = Nothing Then
                                            line_in_file = "aa"
                                        End If
                                        schleife_verlassen = False
                                        Do Until schleife_verlassen = True
                                            ' Without the trailing-space strip, the last character
                                            ' must be the backslash itself for the block to go on.
                                            If line_in_file.Substring(Len(line_in_file) - 1) <> "\" Or line_in_file = "localcopy=yes" Or line_in_file = "localcopy=no" Then
                                                schleife_verlassen = True
                                            End If
                                            If Not line_in_file.StartsWith(";") And Not line_in_file.StartsWith("#") Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                                line = line_in_file.Split("=".ToCharArray)
                                                line(o) = line(o).Trim
                                                key = line(0)
                                                ' x is still 1 here, as in the ICA block, so value
                                                ' is the text between the first and second "=" of
                                                ' the line.
                                                value = line(x)
                                                value = value.Replace(" \", "")

                                                If key = "description" Then
                                                    fo.description = value
                                                End If
                                                If key = "url" Then
                                                    fo.URL = value
                                                End If
                                                If key = "autologin" Then
                                                    If value = "yes" Then
                                                        fo.autologin = True
                                                    End If
                                                End If
                                                ' reconnect and reconnectseconds both write
                                                ' fo.reconnect, so whichever comes later in the
                                                ' block decides.
                                                If key = "reconnect" Then
                                                    fo.reconnect = value
                                                End If
                                                If key = "reconnectseconds" Then
                                                    fo.reconnect = value
                                                End If
                                                If key = "resolution" Then
                                                    fo.resolution = value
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
                                                ' A browser.prefsurl pair inside the block is stored
                                                ' on the session and does not touch TextBox39.
                                                If key = "browser.prefsurl" Then
                                                    fo.browserprefsurl = value
                                                End If
                                                If key = "startmenu" Then
                                                    If value = "1" Then
                                                        fo.showmenu = True
                                                    End If
                                                End If
                                                ' desktop sets showdesktop only for "1", through
                                                ' CBool, as in the other blocks.
                                                If key = "desktop" Then
                                                    If value = "1" Then
                                                        fo.showdesktop = CBool(value)
                                                    End If
                                                End If
                                                If key = "desktop.connectionmenutitle" Then
                                                    fo.startmenutitel = value
                                                End If
                                                If key = "localcopy" Then
                                                    If value = "yes" Then
                                                        fo.localcopy = True
                                                    End If
                                                End If
                                            End If
                                            line_in_file = objReader.ReadLine()
                                            If line_in_file <> Nothing Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                            End If
                                            If line_in_file = Nothing Then
                                                line_in_file = "aa"
                                            End If
                                        Loop
                                        ' Browser rows are numbered from lffsessioncounter, which
                                        ' this method does not reset, and carry description and
                                        ' URL.
                                        Dim browseritem As New ListViewItem(lffsessioncounter & ".")
                                        browseritem.Checked = True
                                        browseritem.SubItems.Add(fo.description)
                                        browseritem.SubItems.Add(fo.URL)
                                        item1 = browseritem
                                        globalv7fireArray.Add(fo)
                                        ListView3.Items.AddRange(New ListViewItem() {item1})
                                        linux_firefox_index = lffsessioncounter
                                        lffsessioncounter = lffsessioncounter + 1
                                    End If
                                    ' The tec block lower-cases its lines and uses the same end
                                    ' test as the browser block, with no trailing-space strip.
                                    If line_in_file = "connect=tec \" Then
                                        linux_tec_open = True
                                        line_in_file = objReader.ReadLine()
                                        line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                        teco = New tec
                                        If line_in_file = Nothing Then
                                            line_in_file = "aa"
                                        End If
                                        schleife_verlassen = False
                                        Do Until schleife_verlassen = True
                                            If line_in_file.Substring(Len(line_in_file) - 1) <> "\" Or line_in_file = "localcopy=yes" Or line_in_file = "localcopy=no" Then
                                                schleife_verlassen = True
                                            End If
                                            If Not line_in_file.StartsWith(";") And Not line_in_file.StartsWith("#") Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                                line = line_in_file.Split("=".ToCharArray)
                                                line(o) = line(o).Trim
                                                key = line(0)
                                                value = line(x)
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
                                                ' A reconnect line is matched by both checks and
                                                ' writes the same value twice; reconnectseconds
                                                ' writes the same field, so the later pair decides.
                                                If key = "reconnect" Then
                                                    teco.reconnect = value
                                                End If
                                                If key = "reconnectseconds" Or key = "reconnect" Then
                                                    teco.reconnect = value
                                                End If
                                                If key = "startmenu" Then
                                                    If value = "1" Then
                                                        teco.showmenu = True
                                                    End If
                                                End If
                                                ' desktop here sets showdesktop to True directly for
                                                ' "1", without CBool.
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
                                                If key = "fullscreen" Then
                                                    If value = "yes" Then
                                                        teco.fullscreen = True
                                                    End If
                                                End If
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
                                                If key = "deviceid" Then
                                                    teco.deviceid = value
                                                End If
                                                ' echo counts only the value "1", not "yes".
                                                If key = "echo" Then
                                                    If value = "1" Then
                                                        teco.echo = True
                                                    End If
                                                End If
                                                If key = "port" Then
                                                    teco.port = value
                                                End If


                                                ' uiconfig is found by the line prefix rather than
                                                ' by key. Its comma list is split into words, so
                                                ' "uiconfig=menu,status \" sets uimenu and uistatus
                                                ' and leaves the other two flags as they were.
                                                If line_in_file.StartsWith("uiconfig=") Then
                                                    uivals = value.Replace(" \", "").Split(",".ToCharArray)
                                                    For m = 0 To uivals.GetUpperBound(0)
                                                        uivals(m) = uivals(m).Trim
                                                        value = uivals(m)
                                                        If value = "menu" Then teco.uimenu = True
                                                        If value = "toolbar" Then teco.uitoolbar = True
                                                        If value = "status" Then teco.uistatus = True
                                                        If value = "buttons" Then teco.uibuttons = True
                                                    Next
                                                End If
                                                If key = "localcopy" Then
                                                    If value = "yes" Then
                                                        teco.localcopy = True
                                                    End If
                                                End If
                                            End If
                                            line_in_file = objReader.ReadLine()
                                            If line_in_file <> Nothing Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                            End If
                                            If line_in_file = Nothing Then
                                                line_in_file = "aa"
                                            End If
                                        Loop
                                        ' Tec rows use ltecsessioncounter, which is not reset
                                        ' here, and go to ListView4.
                                        Dim tecitem As New ListViewItem(ltecsessioncounter & ".")
                                        tecitem.Checked = True
                                        tecitem.SubItems.Add(teco.description)
                                        tecitem.SubItems.Add(teco.host)
                                        item1 = tecitem
                                        globalv7tecArray.Add(teco)
                                        ListView4.Items.AddRange(New ListViewItem() {item1})
                                        linux_tec_index = ltecsessioncounter
                                        ltecsessioncounter = ltecsessioncounter + 1
                                    End If

                                    ' The ssh block lower-cases its lines, so username and
                                    ' filename values arrive lower-case.
                                    If line_in_file = "connect=ssh \" Then
                                        linux_ssh_open = True
                                        line_in_file = objReader.ReadLine()
                                        line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                        ssho = New ssh
                                        If line_in_file = Nothing Then
                                            line_in_file = "aa"
                                        End If
                                        schleife_verlassen = False
                                        Do Until schleife_verlassen = True
                                            If line_in_file.Substring(Len(line_in_file) - 1) <> "\" Or line_in_file = "localcopy=yes" Or line_in_file = "localcopy=no" Then
                                                schleife_verlassen = True
                                            End If
                                            If Not line_in_file.StartsWith(";") And Not line_in_file.StartsWith("#") Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                                line = line_in_file.Split("=".ToCharArray)
                                                line(o) = line(o).Trim
                                                key = line(0)
                                                value = line(x)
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
                                                If key = "reconnect" Then
                                                    ssho.reconnect = value
                                                End If
                                                If key = "autoconnect" Then
                                                    If value = "yes" Then
                                                        ssho.autoconnect = True
                                                    End If
                                                End If
                                                If key = "username" Then
                                                    ssho.username = value
                                                End If
                                                If key = "filename" Then
                                                    ssho.filename = value
                                                End If
                                                If key = "sshdusername" Then
                                                    ssho.sshdusername = value
                                                End If
                                                ' type inside this block is stored on the session;
                                                ' the line-level type key fills TextBox40 instead.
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
                                                        ssho.showdesktop = CBool(value)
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
                                            line_in_file = objReader.ReadLine()
                                            If line_in_file <> Nothing Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                            End If
                                            If line_in_file = Nothing Then
                                                line_in_file = "aa"
                                            End If
                                        Loop
                                        ' Ssh rows use lsshsessioncounter, which is not reset
                                        ' here, and go to ListView5.
                                        Dim sshitem As New ListViewItem(lsshsessioncounter & ".")
                                        sshitem.Checked = True
                                        sshitem.SubItems.Add(ssho.description)
                                        sshitem.SubItems.Add(ssho.host)
                                        item1 = sshitem
                                        globalv7sshArray.Add(ssho)
                                        ListView5.Items.AddRange(New ListViewItem() {item1})

                                        linux_ssh_index = lsshsessioncounter
                                        lsshsessioncounter = lsshsessioncounter + 1
                                    End If
                                    ' Matches "connect=vmware_viewclient \" exactly, after
                                    ' lower-casing, and reads the block with the same rules as the
                                    ' browser block.
                                    If line_in_file = "connect=vmware_viewclient \" Then
                                        linux_vdm_open = True
                                        line_in_file = objReader.ReadLine()
                                        line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                        vd = New vdm
                                        If line_in_file = Nothing Then
                                            line_in_file = "aa"
                                        End If
                                        schleife_verlassen = False
                                        Do Until schleife_verlassen = True
                                            If line_in_file.Substring(Len(line_in_file) - 1) <> "\" Or line_in_file = "localcopy=yes" Or line_in_file = "localcopy=no" Then
                                                schleife_verlassen = True
                                            End If
                                            If Not line_in_file.StartsWith(";") And Not line_in_file.StartsWith("#") Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                                line = line_in_file.Split("=".ToCharArray)
                                                line(o) = line(o).Trim
                                                key = line(0)
                                                value = line(x)
                                                value = value.Replace(" \", "")

                                                If key = "description" Then
                                                    vd.description = value
                                                End If
                                                If key = "host" Then
                                                    vd.host = value
                                                End If
                                                If key = "port" Then
                                                    vd.port = value
                                                End If
                                                If key = "domainname" Then
                                                    vd.domain = value
                                                End If
                                                If key = "autoconnect" Then
                                                    If value = "yes" Then
                                                        vd.autoconnect = True
                                                    End If
                                                End If
                                                If key = "username" Then
                                                    vd.username = value
                                                End If
                                                If key = "password" Then
                                                    vd.password = value
                                                End If
                                                If key = "fullscreen" Then
                                                    If value = "yes" Then
                                                        vd.fullscreen = True
                                                    End If
                                                End If
                                                ' desktop here is stored as text on the session, not
                                                ' tested for "1" as in the other blocks.
                                                If key = "desktop" Then
                                                    vd.desktop = value
                                                End If
                                                If key = "desktopsize" Then
                                                    vd.desktopsize = value
                                                End If
                                                If key = "interactive" Then
                                                    If value = "yes" Then
                                                        vd.interactive = True
                                                    End If
                                                End If
                                                If key = "usessl" Then
                                                    If value = "yes" Then
                                                        vd.usessl = True
                                                    End If
                                                End If
                                                If key = "ping" Then
                                                    If value = "yes" Then
                                                        vd.ping = True
                                                    End If
                                                End If
                                                ' useallmonitors, usessl and interactive set their
                                                ' flags only for "yes".
                                                If key = "useallmonitors" Then
                                                    If value = "yes" Then
                                                        vd.allmonitors = True
                                                    End If
                                                End If
                                                If key = "localcopy" Then
                                                    If value = "yes" Then
                                                        vd.localcopy = True
                                                    End If
                                                End If

                                            End If
                                            line_in_file = objReader.ReadLine()
                                            If line_in_file <> Nothing Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                            End If
                                            If line_in_file = Nothing Then
                                                line_in_file = "aa"
                                            End If
                                        Loop
                                        ' vdm rows use lvdmsessioncounter, which is not reset
                                        ' here, and go to ListView8.
                                        Dim vdmitem As New ListViewItem(lvdmsessioncounter & ".")
                                        vdmitem.Checked = True
                                        vdmitem.SubItems.Add(vd.description)
                                        vdmitem.SubItems.Add(vd.host)
                                        item1 = vdmitem
                                        globalv7vdmArray.Add(vd)
                                        ListView8.Items.AddRange(New ListViewItem() {item1})

                                        linux_vdm_index = lvdmsessioncounter
                                        lvdmsessioncounter = lvdmsessioncounter + 1
                                    End If
                                    ' The xdmcp block reads host, mode, program and the usual
                                    ' flags under the same end-of-block rules.
                                    If line_in_file = "connect=xdmcp \" Then
                                        linux_xdmcp_open = True
                                        line_in_file = objReader.ReadLine()
                                        line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                        xo = New xdmcp
                                        If line_in_file = Nothing Then
                                            line_in_file = "aa"
                                        End If
                                        schleife_verlassen = False
                                        Do Until schleife_verlassen = True
                                            If line_in_file.Substring(Len(line_in_file) - 1) <> "\" Or line_in_file = "localcopy=yes" Or line_in_file = "localcopy=no" Then
                                                schleife_verlassen = True
                                            End If
                                            If Not line_in_file.StartsWith(";") And Not line_in_file.StartsWith("#") Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                                line = line_in_file.Split("=".ToCharArray)
                                                line(o) = line(o).Trim
                                                key = line(0)
                                                value = line(x)
                                                value = value.Replace(" \", "")

                                                If key = "description" Then
                                                    xo.description = value
                                                End If
                                                If key = "host" Then
                                                    xo.host = value
                                                End If
                                                If key = "resolution" Then
                                                    xo.resolution = value
                                                End If
                                                If key = "mode" Then
                                                    xo.mode = value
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
                                                If key = "localcopy" Then
                                                    If value = "yes" Then
                                                        xo.localcopy = True
                                                    End If
                                                End If


                                            End If
                                            line_in_file = objReader.ReadLine()
                                            If line_in_file <> Nothing Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                            End If
                                            If line_in_file = Nothing Then
                                                line_in_file = "aa"
                                            End If
                                        Loop
                                        ' xdmcp rows use lxdmcpsessioncounter, which is not reset
                                        ' here, and go to ListView6.
                                        Dim xdmcpitem As New ListViewItem(lxdmcpsessioncounter & ".")
                                        xdmcpitem.Checked = True
                                        xdmcpitem.SubItems.Add(xo.description)
                                        xdmcpitem.SubItems.Add(xo.host)
                                        item1 = xdmcpitem
                                        globalv7xdmcpArray.Add(xo)
                                        ListView6.Items.AddRange(New ListViewItem() {item1})

                                        linux_xdmcp_index = lxdmcpsessioncounter
                                        lxdmcpsessioncounter = lxdmcpsessioncounter + 1
                                    End If

                                    ' The vnc_viewer block keeps display and colors as text, and
                                    ' the password is lower-cased along with the rest of the line.
                                    If line_in_file = "connect=vnc_viewer \" Then
                                        linux_vnc_open = True
                                        line_in_file = objReader.ReadLine()
                                        line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                        vo = New vnc
                                        If line_in_file = Nothing Then
                                            line_in_file = "aa"
                                        End If
                                        schleife_verlassen = False
                                        Do Until schleife_verlassen = True
                                            If line_in_file.Substring(Len(line_in_file) - 1) <> "\" Or line_in_file = "localcopy=yes" Or line_in_file = "localcopy=no" Then
                                                schleife_verlassen = True
                                            End If
                                            If Not line_in_file.StartsWith(";") And Not line_in_file.StartsWith("#") Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                                line = line_in_file.Split("=".ToCharArray)
                                                line(o) = line(o).Trim
                                                key = line(0)
                                                value = line(x)
                                                value = value.Replace(" \", "")

                                                If key = "description" Then
                                                    vo.description = value
                                                End If
                                                If key = "display" Then
                                                    vo.display = value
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
                                                ' ping sets the flag on presence, whatever its
                                                ' value, unlike the other blocks, which require
                                                ' "yes".
                                                If key = "ping" Then
                                                    vo.ping = True
                                                End If
                                                If key = "localcopy" Then
                                                    If value = "yes" Then
                                                        vo.localcopy = True
                                                    End If
                                                End If

                                            End If
                                            line_in_file = objReader.ReadLine()
                                            If line_in_file <> Nothing Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                            End If
                                            If line_in_file = Nothing Then
                                                line_in_file = "aa"
                                            End If
                                        Loop
                                        ' vnc rows use lvncsessioncounter, which is not reset
                                        ' here, and go to ListView7.
                                        Dim vncitem As New ListViewItem(lvncsessioncounter & ".")
                                        vncitem.Checked = True
                                        vncitem.SubItems.Add(vo.description)
                                        vncitem.SubItems.Add(vo.host)
                                        item1 = vncitem
                                        globalv7vncArray.Add(vo)
                                        ListView7.Items.AddRange(New ListViewItem() {item1})

                                        linux_vnc_index = lvncsessioncounter
                                        lvncsessioncounter = lvncsessioncounter + 1
                                    End If
                                    ' The custom block holds a command line and its options;
                                    ' command is lower-cased like every other value read here.
                                    If line_in_file = "connect=custom \" Then
                                        linux_custom_open = True
                                        line_in_file = objReader.ReadLine()
                                        line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                        cust = New custom
                                        If line_in_file = Nothing Then
                                            line_in_file = "aa"
                                        End If
                                        schleife_verlassen = False
                                        Do Until schleife_verlassen = True
                                            If line_in_file.Substring(Len(line_in_file) - 1) <> "\" Or line_in_file = "localcopy=yes" Or line_in_file = "localcopy=no" Then
                                                schleife_verlassen = True
                                            End If
                                            If Not line_in_file.StartsWith(";") And Not line_in_file.StartsWith("#") Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                                line = line_in_file.Split("=".ToCharArray)
                                                line(o) = line(o).Trim
                                                key = line(0)
                                                value = line(x)
                                                value = value.Replace(" \", "")

                                                If key = "description" Then
                                                    cust.description = value
                                                End If
                                                If key = "command" Then
                                                    cust.command = value
                                                End If
                                                ' Unlike the other blocks, reconnectseconds and the
                                                ' reconnect flag go to separate fields, so neither
                                                ' overwrites the other.
                                                If key = "reconnectseconds" Then
                                                    cust.reconnectseconds = value
                                                End If
                                                If key = "reconnect" Then
                                                    If value = "yes" Then
                                                        cust.reconnect = True
                                                    End If
                                                End If
                                                If key = "autoconnect" Then
                                                    If value = "yes" Then
                                                        cust.autoconnect = True
                                                    End If
                                                End If
                                                ' runterminal sets useterminal only for "yes".
                                                If key = "runterminal" Then
                                                    If value = "yes" Then
                                                        cust.useterminal = True
                                                    End If
                                                End If
                                                If key = "localcopy" Then
                                                    If value = "yes" Then
                                                        cust.localcopy = True
                                                    End If
                                                End If

                                            End If
                                            line_in_file = objReader.ReadLine()
                                            If line_in_file <> Nothing Then
                                                line_in_file = line_in_file.ToLower.Replace(Chr(34), vbNullString)
                                            End If
                                            If line_in_file = Nothing Then
                                                line_in_file = "aa"
                                            End If
                                        Loop
                                        ' Custom rows are numbered from linux_custom_index, as the
                                        ' Custom dialog numbers them, and appended to ListView9.
                                        linux_custom_index = linux_custom_index + 1
                                        Dim customitem As New ListViewItem(linux_custom_index & ".")
                                        ' Custom rows show description and command, where the
                                        ' other session types show host.
                                        customitem.Checked = True
                                        customitem.SubItems.Add(cust.description)
                                        customitem.SubItems.Add(cust.command)
                                        item1 = customitem
                                        globalv7customArray.Add(cust)
                                        ListView9.Items.AddRange(New ListViewItem() {item1})
                                    End If

                                End If
                            Next
                        End If
                    End If
                End If
                ' After a block the flag is True, so the read-ahead line is parsed next. At end of
                ' file that line is "aa", which changes only key; the next ReadLine then returns
                ' Nothing and the loop ends.
                If Not schleife_verlassen Then line_in_file = objReader.ReadLine()
            Loop


            ' The reader is closed only on this normal path, after the last line has been read.
            objReader.Close()

        End If
    End Sub

End Class
