' Loads a plain-text settings file, chosen by the user in an open-file dialog, into the controls
' of this form. The file is read one line at a time. Lines that start with ";" or "#" are skipped,
' and every other line is lowercased, stripped of double quotes and split on "=", so one line can
' hold several space-separated key=value pairs. Each recognised key copies its value, or a display
' text translated from a short code, into a text box, combo box, numeric box or check box. The
' shared field printertyp is set from a printer value and then steers the printer keys that follow
' on the same line. Keys that are missing from the file leave their controls as they were, and
' this code only ever checks check boxes, never clears them.
Imports System.Security
Imports System.Security.Cryptography
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Net.NetworkInformation
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Viance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the form from a file and returns nothing. If the dialog is cancelled, only the fields
    ''' reset at the start change and no control is touched.
    ''' </summary>
    Private Sub viance_read()
        ' temparray holds the trimmed "=" segments of the current line. Segment 0 is a key, each
        ' middle segment is a value followed by the next key, and the last segment is a value
        ' only.
        Dim temparray() As String
        Dim line As String
        Dim tempstring As String
        Dim f As Integer
        ' keytext1 carries the key parsed from one segment to the next segment, which holds that
        ' key's value. tempstring holds that value once it is cut out.
        Dim keytext1 As String
        Dim orginaltext As String
        Dim linecounter1 As Integer

        ' country1 and city1 receive the "/"-separated parts of a timezone value, one array for
        ' each of the two places where timezone is handled.
        Dim country1() As String
        Dim city1() As String

        ' These are reset before the dialog opens, so they are reset on every call, even when the
        ' user cancels. readfile stays False unless OK is chosen.
        readfile = False
        licasessioncounter = 1
        lrdpsessioncounter = 1

        ' The dialog opens in settings_path, but the user may browse to a file anywhere.
        OpenFileDialog1.InitialDirectory = settings_path

        ' Only OK sets readfile. Cancel or closing the dialog leaves it False, and the whole parse
        ' below is skipped.
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            readfile = True
        End If

        If readfile Then
            ' ReadLine returns Nothing at end of file, and that ends the loop below. The reader is
            ' closed once the last line has been read.
            Dim objReader As New System.IO.StreamReader(OpenFileDialog1.FileName)
            ' keytext1 is also overwritten at segment 0 of every line, so a key can never carry
            ' over from one line to the next.
            keytext1 = ""
            line = objReader.ReadLine()

            Do While Not line Is Nothing

                ' The test runs on the untrimmed line, so "  ;comment" with leading spaces is not
                ' skipped and is parsed like a setting line.
                If line.StartsWith(";") = False AndAlso line.StartsWith("#") = False Then
                    ' Lowercasing makes both keys and values lowercase, which is why every
                    ' comparison below uses lowercase literals. Passwords, names and host names
                    ' therefore also reach their controls in lowercase. Removing quotes does not
                    ' protect a quoted "=", because the split still happens at it.
                    orginaltext = line.ToLower.Replace(Chr(34), "")

                    ' Each "=" starts a new segment. For example, "keyboard=de mousespeed=1"
                    ' becomes "keyboard", "de mousespeed" and "1".
                    temparray = orginaltext.Split("=".ToCharArray)
                    '************************* Special needs to modify *****************
                    For linecounter = 0 To temparray.GetUpperBound(0)
                        ' Trimming matters for middle segments. Without it, "de mousespeed " would
                        ' keep a trailing space, LastIndexOf would find that space, and the next
                        ' key would come out empty.
                        temparray(linecounter) = temparray(linecounter).Trim()

                        If linecounter = 0 Then
                            ' A line with no "=" has only this segment, so it sets a key and
                            ' applies nothing. "key=value" gives two segments, and its value is
                            ' handled in the last-segment branch further down.
                            keytext1 = temparray(0)
                        ElseIf linecounter < temparray.GetUpperBound(0) Then
                            ' A middle segment holds a value followed by the next key, split at
                            ' the last space. In "hello world baud" the value is "hello world" and
                            ' the next key is "baud". A middle segment with no space is the part
                            ' of a value before its own "=", and is joined back to the next one.
                            If temparray(linecounter).IndexOf(" ") < 0 Then temparray(linecounter + 1) = temparray(linecounter) & "=" & temparray(linecounter + 1) : Continue For
                            ' f is never negative here, because segments without a space were
                            ' joined forward above. For "9600 parity", f is 4.
                            f = temparray(linecounter).LastIndexOf(" ")
                            ' Trim removes extra spaces between value and key. "9600   parity"
                            ' still yields "9600".
                            tempstring = temparray(linecounter).Substring(0, f).Trim()


                            ' Only the keys tested in this middle branch take effect when another
                            ' key follows them on the same line. Keys such as keyboard, mousespeed
                            ' or fileserver are applied only in the last-segment branch, that is,
                            ' when they are the final pair of their line.
                            If keytext1 = "bannermsg" Then TextBox33.Text = tempstring
                            '****** Serial **************
                            If keytext1 = "serial" Then
                                ComboBox34.Text = tempstring
                                ComboBox34.Refresh()
                            End If
                            If keytext1 = "baud" Then
                                ComboBox35.Text = tempstring
                                ComboBox35.Refresh()
                            End If
                            If keytext1 = "parity" Then
                                ComboBox36.Text = tempstring
                                ComboBox36.Refresh()
                            End If
                            If keytext1 = "stop" Then
                                ComboBox37.Text = tempstring
                                ComboBox37.Refresh()
                            End If
                            If keytext1 = "size" Then
                                ComboBox38.Text = tempstring
                                ComboBox38.Refresh()
                            End If
                            If keytext1 = "flow" Then
                                ComboBox39.Text = tempstring
                                ComboBox39.Refresh()
                            End If
                            ' certs is handled here and again in the last-segment branch, so its
                            ' value lands in TextBox34 wherever it sits on the line.
                            If keytext1 = "certs" Then
                                TextBox34.Text = tempstring
                            End If

                            '****** Serial end **********
                            If keytext1 = "timezone" Then
                                ' "europe/berlin" gives {"europe", "berlin"}. The first part goes
                                ' to ComboBox14, and the second to the combo box for that region.
                                ' A three-part value such as "america/argentina/salta" also sends
                                ' its third part to ComboBox48.
                                country1 = tempstring.Split("/".ToCharArray)
                                For linecounter1 = 0 To country1.GetUpperBound(0)
                                    If linecounter1 = 0 Then ComboBox14.Text = country1(linecounter1)
                                    If linecounter1 = 1 Then
                                        ' The case is picked from ComboBox14.Text as read back
                                        ' after the assignment above, not from the raw part. If it
                                        ' matches none of the capitalised names, no region combo
                                        ' is shown or filled. Region combos shown by an earlier
                                        ' load are not hidden again here.
                                        Select Case ComboBox14.Text
                                            Case "Africa"
                                                ComboBox10.Visible = True
                                                ComboBox10.Text = country1(linecounter1)
                                            Case "America"
                                                ComboBox15.Visible = True
                                                ComboBox15.Text = country1(linecounter1)
                                            Case "Antarctica"
                                                ComboBox12.Visible = True
                                                ComboBox12.Text = country1(linecounter1)
                                            Case "Arctic"
                                                ComboBox16.Visible = True
                                                ComboBox16.Text = country1(linecounter1)
                                            Case "Asia"
                                                ComboBox17.Visible = True
                                                ComboBox17.Text = country1(linecounter1)
                                            Case "Atlantic"
                                                ComboBox18.Visible = True
                                                ComboBox18.Text = country1(linecounter1)
                                            Case "Australia"
                                                ComboBox25.Visible = True
                                                ComboBox25.Text = country1(linecounter1)
                                            Case "Brazil"
                                                ComboBox52.Visible = True
                                                ComboBox52.Text = country1(linecounter1)
                                            Case "Canada"
                                                ComboBox45.Visible = True
                                                ComboBox45.Text = country1(linecounter1)
                                            Case "Chile"
                                                ComboBox53.Visible = True
                                                ComboBox53.Text = country1(linecounter1)
                                            Case "Europe"
                                                ComboBox40.Visible = True
                                                ComboBox40.Text = country1(linecounter1)
                                            Case "Indian"
                                                ComboBox31.Visible = True
                                                ComboBox31.Text = country1(linecounter1)
                                            Case "Mexico"
                                                ComboBox54.Visible = True
                                                ComboBox54.Text = country1(linecounter1)
                                            Case "Mideast"
                                                ComboBox55.Visible = True
                                                ComboBox55.Text = country1(linecounter1)
                                            Case "Pacific"
                                                ComboBox27.Visible = True
                                                ComboBox27.Text = country1(linecounter1)
                                            Case "US"
                                                ComboBox26.Visible = True
                                                ComboBox26.Text = country1(linecounter1)
                                        End Select
                                    End If
                                    ' Parts beyond the third are ignored, because only indexes 0
                                    ' to 2 are tested.
                                    If linecounter1 = 2 Then ComboBox48.Text = country1(linecounter1)
                                Next
                            End If

                            ' The printer value sets printertyp for the printer keys that follow
                            ' on the same line. Port names are uppercased for display, so "com1"
                            ' shows as "COM1". Any other value leaves printertyp as it was, since
                            ' this method does not reset it.
                            If keytext1 = "printer" Then
                                If tempstring = "com1" Or tempstring = "com2" Or tempstring = "lpt1" Or tempstring = "lpt2" Then
                                    ComboBox30.Text = tempstring.ToUpper
                                    printertyp = "local"
                                ElseIf tempstring = "lpd" Then
                                    printertyp = "netz"
                                ElseIf tempstring = "smbprinter" Then
                                    printertyp = "smb"
                                ElseIf tempstring = "JetDirectPrinter" Then
                                    printertyp = "jet"
                                End If
                            End If


                            ' temparray(0) is the first key of the line. So "name", "modelid" and
                            ' the enable keys count as printer settings only on a line that starts
                            ' with printer=. For "printer=lpd host=prnhost name=office", segment 1
                            ' sets printertyp to "netz", segment 2 puts "prnhost" in TextBox27,
                            ' and the last segment puts "office" in TextBox23.
                            If temparray(0) = "printer" Then
                                If printertyp = "local" Then
                                    If keytext1 = "name" Then
                                        TextBox32.Text = tempstring
                                    End If
                                    If keytext1 = "modelid" Then
                                        TextBox31.Text = tempstring
                                    End If
                                    ' The value is not consulted here. The enable or enablelpd key
                                    ' alone checks the box.
                                    If keytext1 = "enable" Then
                                        CheckBox28.Checked = True
                                    End If
                                    If keytext1 = "enablelpd" Then
                                        CheckBox29.Checked = True
                                    End If
                                ElseIf printertyp = "netz" Then
                                    ' This box is checked on every segment of a network-printer
                                    ' line, whatever the key in that segment. For printertyp "smb"
                                    ' or "jet", nothing in this block runs.
                                    CheckBox37.Checked = True
                                    If keytext1 = "host" Then
                                        TextBox27.Text = tempstring
                                    End If
                                    If keytext1 = "name" Then
                                        TextBox23.Text = tempstring
                                    End If
                                    If keytext1 = "queue" Then
                                        TextBox28.Text = tempstring
                                    End If
                                    If keytext1 = "modelid" Then
                                        TextBox29.Text = tempstring
                                    End If

                                    If keytext1 = "enable" Then
                                        CheckBox27.Checked = True
                                    End If
                                    If keytext1 = "enablelpd" Then
                                        CheckBox5.Checked = True
                                    End If

                                End If
                            End If

                            ' jetdirectprinter gives its own value to TextBox204. On a line that
                            ' starts with that key, the keys that follow fill the JetDirect fields
                            ' instead of the printer ones.
                            If keytext1 = "jetdirectprinter" Then
                                TextBox204.Text = tempstring
                            End If
                            If temparray(0) = "jetdirectprinter" Then
                                If keytext1 = "name" Then
                                    TextBox203.Text = tempstring
                                End If
                                If keytext1 = "modelid" Then
                                    TextBox202.Text = tempstring
                                End If
                                If keytext1 = "enable" Then
                                    CheckBox91.Checked = True
                                End If
                                If keytext1 = "enablelpd" Then
                                    CheckBox22.Checked = True
                                End If
                            End If

                            ' The text after the last space becomes the key for the next segment.
                            ' From "9600 parity" at f = 4 this gives "parity", whose value is then
                            ' read from the following segment.
                            keytext1 = temparray(linecounter).ToLower.Substring(f).Trim
                        Else
                            ' The last segment is taken whole as the value of keytext1, spaces
                            ' included. "bannermsg=welcome to the lab" gives "welcome to the lab".
                            ' In a middle segment, by contrast, the last word would be read as the
                            ' next key.
                            tempstring = temparray(linecounter)

                            '******************** keyboard *************
                            If keytext1 = "fileserver" Then TextBox1.Text = tempstring
                            If keytext1 = "rootpath" Then TextBox2.Text = tempstring
                            If keytext1 = "rapportserver" Then TextBox3.Text = tempstring
                            If keytext1 = "rapportsecureport" Then TextBox9.Text = tempstring
                            ' Like the other flag keys, enablelocal checks its box whatever value
                            ' follows it.
                            If keytext1 = "enablelocal" Then CheckBox15.Checked = True
                            ' Only the first three characters are read, one per boot slot. For
                            ' example, "puh" gives PXE-LAN, USB and then Hard Disk. A shorter
                            ' value gives "" for the slots it does not reach.
                            If keytext1 = "bootorder" Then
                                value1 = Mid(tempstring, 1, 1)
                                value2 = Mid(tempstring, 2, 1)
                                value3 = Mid(tempstring, 3, 1)
                                ' A letter other than h, u, p or n, or an empty slot from a short
                                ' value, matches no case and leaves that slot's combo box
                                ' unchanged.
                                Select Case value1
                                    Case "h"
                                        ComboBox153.Text = "Hard Disk"
                                    Case "u"
                                        ComboBox153.Text = "USB"
                                    Case "p"
                                        ComboBox153.Text = "PXE - LAN"
                                    Case "n"
                                        ComboBox153.Text = "None"
                                End Select
                                Select Case value2
                                    Case "h"
                                        ComboBox154.Text = "Hard Disk"
                                    Case "u"
                                        ComboBox154.Text = "USB"
                                    Case "p"
                                        ComboBox154.Text = "PXE - LAN"
                                    Case "n"
                                        ComboBox154.Text = "None"
                                End Select
                                Select Case value3
                                    Case "h"
                                        ComboBox155.Text = "Hard Disk"
                                    Case "u"
                                        ComboBox155.Text = "USB"
                                    Case "p"
                                        ComboBox155.Text = "PXE - LAN"
                                    Case "n"
                                        ComboBox155.Text = "None"
                                End Select
                                ComboBox153.Refresh()
                                ComboBox154.Refresh()
                                ComboBox155.Refresh()
                            End If

                            ' Commas are part of the code because only "=" and spaces split a
                            ' line, so "bg,us" is matched whole. For example, "de_ch" shows "Swiss
                            ' German". A code that is not listed leaves ComboBox28 unchanged.
                            If keytext1 = "keyboard" Then
                                Select Case tempstring
                                    Case "be"
                                        ComboBox28.Text = "Belgian"
                                    Case "br"
                                        ComboBox28.Text = "Brazilian"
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
                                    Case "ru,us"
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
                            '******************** keyboard end *************

                            '******************** mouse ********************
                            If keytext1 = "bannermsg" Then TextBox33.Text = tempstring


                            ' The codes 0 to 2 map to display texts, so "1" shows "Medium
                            ' (Default)". Any other value keeps the previous selection, though
                            ' Refresh still runs.
                            If keytext1 = "mousespeed" Then
                                Select Case tempstring

                                    Case "0"
                                        ComboBox41.Text = "Slow"
                                    Case "1"
                                        ComboBox41.Text = "Medium (Default)"
                                    Case "2"
                                        ComboBox41.Text = "Fast"
                                End Select
                                ComboBox41.Refresh()
                            End If

                            ' "0" shows "No" and "1" shows "Yes". Other values change nothing.
                            If keytext1 = "mouseswap" Then
                                Select Case tempstring
                                    Case "0"
                                        ComboBox42.Text = "No"
                                    Case "1"
                                        ComboBox42.Text = "Yes"
                                End Select
                                ComboBox42.Refresh()
                            End If


                            '****** mouse end **************************
                            '****** Keyboard ***************************
                            If keytext1 = "repeatdelay" Then
                                ' The codes 0 to 7 pick the delay texts in order, so "2" shows
                                ' "1/3 (default)" and "7" shows "No Repeat". Other values leave
                                ' ComboBox43 unchanged.
                                Select Case tempstring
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

                            ' This uses the same 0 to 2 scale and texts as mousespeed, but for
                            ' ComboBox44.
                            If keytext1 = "repeatrate" Then
                                Select Case tempstring
                                    Case "0"
                                        ComboBox44.Text = "Slow"
                                    Case "1"
                                        ComboBox44.Text = "Medium (Default)"
                                    Case "2"
                                        ComboBox44.Text = "Fast"
                                End Select
                                ComboBox44.Refresh()
                            End If

                            If keytext1 = "cursorhidedelay" Then
                                ' The value is assigned as text to the numeric box, as are the
                                ' audio, maxvncd and mic volumes below.
                                NumericUpDown3.Text = tempstring
                                NumericUpDown3.Refresh()
                            End If
                            ' The serial keys are repeated from the middle branch, so they take
                            ' effect whether they end their line or are followed by another key.
                            If keytext1 = "serial" Then
                                ComboBox34.Text = tempstring
                                ComboBox34.Refresh()
                            End If
                            If keytext1 = "baud" Then
                                ComboBox35.Text = tempstring
                                ComboBox35.Refresh()
                            End If
                            If keytext1 = "parity" Then
                                ComboBox36.Text = tempstring
                                ComboBox36.Refresh()
                            End If
                            If keytext1 = "stop" Then
                                ComboBox37.Text = tempstring
                                ComboBox37.Refresh()
                            End If
                            If keytext1 = "size" Then
                                ComboBox38.Text = tempstring
                                ComboBox38.Refresh()
                            End If
                            If keytext1 = "flow" Then
                                ComboBox39.Text = tempstring
                                ComboBox39.Refresh()
                            End If

                            If keytext1 = "audiovolume" Then
                                NumericUpDown1.Text = tempstring
                                NumericUpDown1.Refresh()
                            End If
                            ' Only "yes" checks the box. Any other value leaves CheckBox12 as it
                            ' was.
                            If keytext1 = "audiomute" Then
                                If tempstring = "yes" Then CheckBox12.Checked = True
                            End If
                            If keytext1 = "maxvncd" Then
                                NumericUpDown2.Text = tempstring
                                NumericUpDown2.Refresh()
                            End If
                            If keytext1 = "micvolume" Then
                                NumericUpDown4.Text = tempstring
                                NumericUpDown4.Refresh()
                            End If

                            If keytext1 = "certs" Then
                                TextBox34.Text = tempstring
                            End If
                            ' resolution, timeserver and timeformat are copied unchanged, apart
                            ' from the lowercasing and quote removal done for the whole line.
                            If keytext1 = "resolution" Then
                                ComboBox24.Text = tempstring
                                ComboBox24.Refresh()
                            End If
                            If keytext1 = "timeserver" Then
                                TextBox24.Text = tempstring
                            End If

                            If keytext1 = "timeformat" Then
                                ComboBox13.Text = tempstring
                                ComboBox13.Refresh()
                            End If
                            ' This is the same split as in the middle branch. For "asia/tokyo",
                            ' ComboBox14 gets "asia", and the second part goes to the region combo
                            ' chosen by ComboBox14.Text.
                            If keytext1 = "timezone" Then
                                city1 = tempstring.Split("/".ToCharArray)
                                For linecounter2 = 0 To city1.GetUpperBound(0)
                                    If linecounter2 = 0 Then ComboBox14.Text = city1(linecounter2)
                                    If linecounter2 = 1 Then
                                        Select Case ComboBox14.Text
                                            Case "Africa"
                                                ComboBox10.Visible = True
                                                ComboBox10.Text = city1(linecounter2)
                                            Case "America"
                                                ComboBox15.Visible = True
                                                ComboBox15.Text = city1(linecounter2)
                                            Case "Antarctica"
                                                ComboBox12.Visible = True
                                                ComboBox12.Text = city1(linecounter2)
                                            Case "Arctic"
                                                ComboBox16.Visible = True
                                                ComboBox16.Text = city1(linecounter2)
                                            Case "Asia"
                                                ComboBox17.Visible = True
                                                ComboBox17.Text = city1(linecounter2)
                                            Case "Atlantic"
                                                ComboBox18.Visible = True
                                                ComboBox18.Text = city1(linecounter2)
                                            Case "Australia"
                                                ComboBox25.Visible = True
                                                ComboBox25.Text = city1(linecounter2)
                                            Case "Brazil"
                                                ComboBox52.Visible = True
                                                ComboBox52.Text = city1(linecounter2)
                                            Case "Canada"
                                                ComboBox45.Visible = True
                                                ComboBox45.Text = city1(linecounter2)
                                            Case "Chile"
                                                ComboBox53.Visible = True
                                                ComboBox53.Text = city1(linecounter2)
                                            Case "Europe"
                                                ComboBox40.Visible = True
                                                ComboBox40.Text = city1(linecounter2)
                                            Case "Indian"
                                                ComboBox31.Visible = True
                                                ComboBox31.Text = city1(linecounter2)
                                            Case "Mexico"
                                                ComboBox54.Visible = True
                                                ComboBox54.Text = city1(linecounter2)
                                            Case "Mideast"
                                                ComboBox55.Visible = True
                                                ComboBox55.Text = city1(linecounter2)
                                            Case "Pacific"
                                                ComboBox27.Visible = True
                                                ComboBox27.Text = city1(linecounter2)
                                            Case "US"
                                                ComboBox26.Visible = True
                                                ComboBox26.Text = city1(linecounter2)
                                        End Select
                                    End If
                                    If linecounter2 = 2 Then ComboBox48.Text = city1(linecounter2)
                                Next
                            End If

                            If keytext1 = "ethernetspeed" Then
                                ComboBox2.Text = tempstring
                                ComboBox2.Refresh()
                            End If

                            ' These keys copy their value straight into a text box. The password
                            ' keys therefore appear as lowercase plain text in TextBox6, TextBox12
                            ' and TextBox26.
                            If keytext1 = "terminalname" Then
                                TextBox20.Text = tempstring
                            End If
                            If keytext1 = "addtoetchosts" Then
                                TextBox8.Text = tempstring
                            End If
                            If keytext1 = "changeadminpassword" Then
                                TextBox6.Text = tempstring
                            End If
                            If keytext1 = "changeguestpassword" Then
                                TextBox12.Text = tempstring
                            End If
                            If keytext1 = "changerootpassword" Then
                                TextBox26.Text = tempstring
                            End If

                            '*****************RDP*****************************************************'

                            If keytext1 = "disablevnc" Then
                                ' As with audiomute, only "yes" checks the box.
                                If tempstring = "yes" Then CheckBox10.Checked = True
                            End If

                            '******************************** WEB***************************************'
                            If keytext1 = "usepasswd" Then
                                ' usepasswd and vncprompt test for "1" rather than "yes". Any
                                ' other value leaves CheckBox6 or CheckBox16 unchanged.
                                If tempstring = "1" Then CheckBox6.Checked = True
                            End If
                            If keytext1 = "vncpasswd" Then
                                ' The VNC password is shown as plain text, lowercased like every
                                ' other value.
                                TextBox36.Text = tempstring
                            End If
                            If keytext1 = "vncprompt" Then
                                If tempstring = "1" Then CheckBox16.Checked = True
                            End If

                            '******************************** SECURITY***************************************'
                            If keytext1 = "permitsshrootlogin" Then
                                ' Only "yes" checks CheckBox19, and nothing here clears it.
                                If tempstring = "yes" Then CheckBox19.Checked = True
                            End If

                            ' A printer value at the end of its line is handled here.
                            ' "printer=lpt1" shows "LPT1" in ComboBox30 and sets printertyp to
                            ' "local". The block below then sees keytext1 "printer", which matches
                            ' none of its keys.
                            If keytext1 = "printer" Then
                                If tempstring = "com1" Or tempstring = "com2" Or tempstring = "lpt1" Or tempstring = "lpt2" Then
                                    ComboBox30.Text = tempstring.ToUpper
                                    printertyp = "local"
                                ElseIf tempstring = "lpd" Then
                                    printertyp = "netz"
                                ElseIf tempstring = "smbprinter" Then
                                    printertyp = "smb"
                                ElseIf tempstring = "JetDirectPrinter" Then
                                    printertyp = "jet"
                                End If
                            End If

                            ' This mirrors the middle-branch printer block, so the last pair of a
                            ' printer line is routed the same way as the pairs before it.
                            If temparray(0) = "printer" Then
                                If printertyp = "local" Then
                                    If keytext1 = "name" Then
                                        TextBox32.Text = tempstring
                                    End If
                                    If keytext1 = "modelid" Then
                                        TextBox31.Text = tempstring
                                    End If
                                    If keytext1 = "enable" Then
                                        CheckBox28.Checked = True
                                    End If
                                    If keytext1 = "enablelpd" Then
                                        CheckBox29.Checked = True
                                    End If
                                ElseIf printertyp = "netz" Then
                                    CheckBox37.Checked = True
                                    If keytext1 = "host" Then
                                        TextBox27.Text = tempstring
                                    End If
                                    If keytext1 = "name" Then
                                        TextBox23.Text = tempstring
                                    End If
                                    If keytext1 = "queue" Then
                                        TextBox28.Text = tempstring
                                    End If
                                    If keytext1 = "modelid" Then
                                        TextBox29.Text = tempstring
                                    End If

                                    If keytext1 = "enable" Then
                                        CheckBox27.Checked = True
                                    End If
                                    If keytext1 = "enablelpd" Then
                                        CheckBox5.Checked = True
                                    End If

                                End If
                            End If

                            If keytext1 = "jetdirectprinter" Then
                                TextBox204.Text = tempstring
                            End If
                            ' This mirrors the middle-branch JetDirect block for the last pair of
                            ' a line that starts with jetdirectprinter.
                            If temparray(0) = "jetdirectprinter" Then
                                If keytext1 = "name" Then
                                    TextBox203.Text = tempstring
                                End If
                                If keytext1 = "modelid" Then
                                    TextBox202.Text = tempstring
                                End If
                                If keytext1 = "enable" Then
                                    CheckBox91.Checked = True
                                End If
                                If keytext1 = "enablelpd" Then
                                    CheckBox22.Checked = True
                                End If
                            End If

                        End If
                    Next


                    '*************************End speacil needs to modify******************

                End If

                ' The next line is read here for both setting lines and skipped comment lines.
                ' Nothing at end of file stops the loop.
                line = objReader.ReadLine()
            Loop
            ' The file is closed only after every line has been parsed.
            objReader.Close()

        End If

    End Sub
End Class
