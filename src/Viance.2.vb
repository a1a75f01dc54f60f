' Builds an INI-style configuration text from values already held in the form's fields and check
' boxes. It writes the text line by line into a working file in the temp folder and, unless
' displayconf is True, copies it to wlx.ini in the folder held by filepath. generate runs top to
' bottom through a fixed series of sections: header, General 1, General 2, Display, Time, Network
' and Printing. For each section it raises an enable flag if any gating input is set, writes the
' section banner only when that flag is True, then writes one key line per non-empty input. Every
' write reopens the working file under one file number, appends to it and closes it again, and a
' few inputs, such as the boot drive choices and timezone, are overwritten in place with the text
' that was written.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports Microsoft.Win32

Partial Public Class Viance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' generate takes no arguments and returns nothing. Its result is the file on disk plus changes
    ''' to class-level fields such as version, the enable flags, the path fields, and the boot drive
    ''' and timezone fields it rewrites. An exception from any file call stops it part-way, and the
    ''' lines appended up to that point stay in the working file.
    ''' </summary>
    Private Sub generate()
        ' The version text is Major, a dot, Minor, then ".0" followed by Revision, and it is shown
        ' in the header banner below. For example, Major 3, Minor 1 and Revision 7 give "3.1.07",
        ' while Revision 12 gives "3.1.012", because the zero is added as fixed text rather than
        ' as padding.
        version = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & ".0" & My.Application.Info.Version.Revision

        ' These counters are set to zero on every call, and nothing later in this method reads
        ' them.
        privlock = 0                                                                ' reset locking variables
        privsys = 0                                                                 ' reset locking variables
        privppp = 0                                                                 ' reset locking variables
        privpn = 0                                                                  ' reset locking variables
        privcon = 0                                                                 ' reset locking variables
        privnet = 0                                                                 ' reset locking variables
        priverg = 0                                                                 ' reset locking variables

        ' Each enable flag starts False on every call, so a heading written on an earlier run does
        ' not carry over. After this point the method only ever sets a flag to True, in the checks
        ' placed just before its section.
        enablegeneral1 = False                                                      ' we assume that we don't need the general 1 section in the INI file
        enablegeneral2 = False                                                      ' we assume that we don't need the general 2 section in the INI file
        enableprinting = False                                                      ' we assume that we don't need the printing section in the INI file
        enabledisplay = False                                                       ' we assume that we don't need the display section in the INI file
        enabletime = False                                                          ' we assume that we don't need the time section in the INI file
        enablenetwork = False                                                       ' we assume that we don't need the network section in the INI file
        ' filenumber is local to this call. One number from FreeFile serves every open and close
        ' below, which works only because each block closes the file before the next one opens it.
        Dim filenumber As Integer
        ' readfile is cleared here and is not read again in this method.
        readfile = False

        ' FreeFile returns the lowest file number the VB runtime has free at this moment, so the
        ' number depends on which runtime files are already open when generate starts.
        filenumber = FreeFile()

        ' With no folder chosen, the output goes to the root of drive C. The new value stays in
        ' filepath for later calls and for the success message at the end.
        If filepath = "" Then
            filepath = "c:\"
        End If
        ' ausgabepfad is the final target that the working file is copied to. For filepath
        ' "D:\configs" it becomes "D:\configs\wlx.ini", and for the default "c:\" the string
        ' becomes "c:\\wlx.ini".
        ausgabepfad = filepath & "\wlx.ini"

        ' The working file goes to TEMP, then TMP, then the root of drive C when both variables
        ' are empty or unset. In that last case the path is "c:\wlxtemp.ini".
        ausgabe = Environ("TEMP")
        If ausgabe = "" Then : ausgabe = Environ("TMP") : End If
        If ausgabe = "" Then : ausgabe = "c:" : End If
        ' From here on ausgabe holds the full working path. Every FileOpen below and the final
        ' CopyFile use it.
        ausgabe = ausgabe & "\wlxtemp.ini"

        ' eingabe uses the same TEMP, then TMP, then "c:" order as ausgabe but names a different
        ' file. In this method it is only looked up and removed, never opened.
        eingabe = Environ("TEMP")
        If eingabe = "" Then : eingabe = Environ("TMP") : End If
        If eingabe = "" Then : eingabe = "c:" : End If
        eingabe = eingabe & "\wnosini.tmp"

        ' Removing leftovers from an earlier run means the appends below build on a fresh header
        ' only. If another process still holds the file open, DeleteFile throws and generate ends
        ' here.
        If My.Computer.FileSystem.FileExists(eingabe) Then                ' Check for file to see if delete is necessary
            My.Computer.FileSystem.DeleteFile(eingabe)
        End If

        ' The working file is removed for the same reason, so the Output open that follows and the
        ' appends after it begin from an empty file.
        If My.Computer.FileSystem.FileExists(ausgabe) Then                ' Check for file to see if delete is necessary
            My.Computer.FileSystem.DeleteFile(ausgabe)
        End If

        ' OpenMode.Append creates the file if it does not exist yet. OpenShare.LockWrite keeps
        ' other processes from writing to it while it is open. Every block below opens and closes
        ' the file on its own, so the order of the blocks is the order of the lines in the file.
        ' This first open uses OpenMode.Output, which starts the file empty even where the check
        ' above does not see a leftover file (a "c:\" path under Mono).
        FileOpen(filenumber, ausgabe, OpenMode.Output, OpenAccess.Write, OpenShare.LockWrite)
        ' Print writes text without a line end, and the PrintLine(1) after it writes the line end
        ' to file number 1. The banner starts with an empty line, and the version text sits in the
        ' middle of a fixed-width row, so a longer version string moves the closing asterisk to
        ' the right.
        Print(filenumber, "") : PrintLine(1)
        Print(filenumber, ";*************************************************************") : PrintLine(1)
        Print(filenumber, ";*                                                           *") : PrintLine(1)
        Print(filenumber, ";*          This wlx.ini file was generated with the         *") : PrintLine(1)
        Print(filenumber, ";*             Configuration File Generator " & version & "           *") : PrintLine(1)
        Print(filenumber, ";*              Copyright by Taylor Samplewriter             *") : PrintLine(1)
        Print(filenumber, ";*                                                           *") : PrintLine(1)
        Print(filenumber, ";*                http://www.configtool.example              *") : PrintLine(1)
        Print(filenumber, ";*                                                           *") : PrintLine(1)
        Print(filenumber, ";*************************************************************") : PrintLine(1)
        Print(filenumber, "") : PrintLine(1)
        ' This final Print of an empty string adds no characters. The blank line before it already
        ' ends the header, so the next block starts on a fresh line.
        Print(filenumber, "")
        ' Closing after the header flushes it, so the Append opens below see it and add their
        ' lines after it.
        FileClose(filenumber)

        ' General 1 gets a heading when any of its six inputs is set. The heading checks and the
        ' key writes are separate, so a new General 1 key has to be added in both places or the
        ' heading can be missing above it.
        If fileserver <> "" Then
            enablegeneral1 = True
        End If
        If rootpath <> "" Then
            enablegeneral1 = True
        End If
        If wdm <> "" Then
            enablegeneral1 = True
        End If
        If wdmsecureport <> "" Then
            enablegeneral1 = True
        End If
        ' CheckBox15 counts as a General 1 input because, when checked, it produces the
        ' EnableLocal line further down.
        If CheckBox15.Checked = True Then
            enablegeneral1 = True
        End If
        If firstbootdrive <> "" Then
            enablegeneral1 = True
        End If


        ' Each section heading ends the same way as the file header, with a blank line and then an
        ' empty Print, so the key lines follow one blank line.
        If enablegeneral1 = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, ";*                          General 1                        *") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, "")
            FileClose(filenumber)
        End If
        ' Key lines go out in the order Fileserver, Rootpath, Rapportserver, RapportSecurePort,
        ' EnableLocal, Bootorder. Each is written only when its input is non-empty or checked, and
        ' the values are copied as typed, with no quoting or checks.
        If fileserver <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "Fileserver=" & fileserver) : PrintLine(1)
            FileClose(filenumber)
        End If
        If rootpath <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "Rootpath=" & rootpath) : PrintLine(1)
            FileClose(filenumber)
        End If
        If wdm <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            ' The field wdm is written under the key Rapportserver, and wdmsecureport under
            ' RapportSecurePort. The key text, not the field name, is what the file carries.
            Print(filenumber, "Rapportserver=" & wdm) : PrintLine(1)
            FileClose(filenumber)

        End If
        If wdmsecureport <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "RapportSecurePort=" & wdmsecureport) : PrintLine(1)
            FileClose(filenumber)

        End If
        If CheckBox15.Checked = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "EnableLocal=yes") : PrintLine(1)
            FileClose(filenumber)
        End If
        ' Bootorder is written only when a first boot drive is set. The second and third choices
        ' are looked at only inside this branch.
        If firstbootdrive <> "" Then
            ' The display text is replaced in the field itself by one letter: H, U, P or N. Text
            ' that matches none of the four cases is left as it is and goes into Bootorder
            ' unchanged, so a field already reduced to a letter by an earlier call also passes
            ' through as it is.
            Select Case firstbootdrive
                Case "Hard Disk"
                    firstbootdrive = "H"
                Case "USB"
                    firstbootdrive = "U"
                Case "PXE - LAN"
                    firstbootdrive = "P"
                Case "None"
                    firstbootdrive = "N"
            End Select

            ' An empty second or third choice becomes "N". For example, first "USB", second "Hard
            ' Disk" and third empty gives U, H and N.
            If secondbootdrive <> "" Then
                Select Case secondbootdrive
                    Case "Hard Disk"
                        secondbootdrive = "H"
                    Case "USB"
                        secondbootdrive = "U"
                    Case "PXE - LAN"
                        secondbootdrive = "P"
                    Case "None"
                        secondbootdrive = "N"
                End Select
            Else
                secondbootdrive = "N"
            End If
            If thirdbootdrive <> "" Then
                Select Case thirdbootdrive
                    Case "Hard Disk"
                        thirdbootdrive = "H"
                    Case "USB"
                        thirdbootdrive = "U"
                    Case "PXE - LAN"
                        thirdbootdrive = "P"
                    Case "None"
                        thirdbootdrive = "N"
                End Select
            Else
                thirdbootdrive = "N"
            End If


            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            ' The three codes are joined with no separator, so each letter's position is its place
            ' in the boot order. The example above writes "Bootorder=UHN".
            Print(filenumber, "Bootorder=" & firstbootdrive & secondbootdrive & thirdbootdrive) : PrintLine(1)
            FileClose(filenumber)

        End If

        ' The General 2 heading appears when any of these thirteen inputs, from keyboard through
        ' importcert, is non-empty. The key lines that follow are written in their own order, not
        ' in this checking order.
        If keyboard <> "" Then
            enablegeneral2 = True
        End If
        If Language <> "" Then
            enablegeneral2 = True
        End If
        If mousespeed <> "" Then
            enablegeneral2 = True
        End If
        If mouseswap <> "" Then
            enablegeneral2 = True
        End If
        If repeatdelay <> "" Then
            enablegeneral2 = True
        End If
        If repeatrate <> "" Then
            enablegeneral2 = True
        End If
        If CursorHideDelay <> "" Then
            enablegeneral2 = True
        End If
        If serial <> "" Then
            enablegeneral2 = True
        End If
        If beepvolume <> "" Then
            enablegeneral2 = True
        End If
        If audiovolume <> "" Then
            enablegeneral2 = True
        End If
        If micvol <> "" Then
            enablegeneral2 = True
        End If
        If banner <> "" Then
            enablegeneral2 = True
        End If
        If importcert <> "" Then
            enablegeneral2 = True
        End If
        If enablegeneral2 = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, ";*                          General 2                        *") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, "")
            FileClose(filenumber)

        End If
        ' Each keyboard display text maps to one fixed code, and a text not listed writes no
        ' Keyboard line at all. For example, "Swiss German" writes "Keyboard=de_CH". Matching is
        ' on the whole string, so a renamed list entry must also be renamed here.
        If keyboard <> "" Then
            Select Case keyboard
                Case "Belgian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=be") : PrintLine(1)
                    FileClose(filenumber)
                Case "Brazilian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=br") : PrintLine(1)
                    FileClose(filenumber)
                Case "Bulgarian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    ' Some codes carry a second layout after a comma, as here and with cz,us,
                    ' gr,us and ru,us below. The pair is written as one value.
                    Print(filenumber, "Keyboard=bg,us") : PrintLine(1)
                    FileClose(filenumber)
                Case "Canadian Multilingual"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=ca_enhanced ") : PrintLine(1)
                    FileClose(filenumber)
                Case "Croatian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=hr") : PrintLine(1)
                    FileClose(filenumber)

                Case "Czechoslovakian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=cz_qwerty") : PrintLine(1)
                    FileClose(filenumber)
                Case "Czechoslovakian (qwertz)"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=cz,us") : PrintLine(1)
                    FileClose(filenumber)
                Case "Danish"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=dk") : PrintLine(1)
                    FileClose(filenumber)
                Case "Dutch"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=nl") : PrintLine(1)
                    FileClose(filenumber)
                Case "Dvork"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=dvork") : PrintLine(1)
                    FileClose(filenumber)
                Case "Estonian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=ee") : PrintLine(1)
                    FileClose(filenumber)
                Case "Finnish"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=fi") : PrintLine(1)
                    FileClose(filenumber)

                Case "French"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=fr") : PrintLine(1)
                    FileClose(filenumber)
                Case "French Canadian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=ca_fr") : PrintLine(1)
                    FileClose(filenumber)
                Case "German"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=de") : PrintLine(1)
                    FileClose(filenumber)
                Case "Greek"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=gr,us") : PrintLine(1)
                    FileClose(filenumber)
                Case "Hungarian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=hu") : PrintLine(1)
                    FileClose(filenumber)

                Case "Italian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=it") : PrintLine(1)
                    FileClose(filenumber)
                Case "Japanese"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=jp") : PrintLine(1)
                    FileClose(filenumber)
                Case "Latin American"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=latam") : PrintLine(1)
                    FileClose(filenumber)
                Case "Norwegian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=no") : PrintLine(1)
                    FileClose(filenumber)
                Case "Polish Programmers"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=pl") : PrintLine(1)
                    FileClose(filenumber)


                Case "Portuguese"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=pt") : PrintLine(1)
                    FileClose(filenumber)
                Case "Romanian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=ro") : PrintLine(1)
                    FileClose(filenumber)
                Case "Russian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=ru,us") : PrintLine(1)
                    FileClose(filenumber)
                Case "Slovakian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=sk_qwerty") : PrintLine(1)
                    FileClose(filenumber)
                Case "Slovenian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=si") : PrintLine(1)
                    FileClose(filenumber)

                Case "Spanish"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=es") : PrintLine(1)
                    FileClose(filenumber)
                Case "Swedish"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=se") : PrintLine(1)
                    FileClose(filenumber)
                Case "Swiss French"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=fr_CH") : PrintLine(1)
                    FileClose(filenumber)
                Case "Swiss German"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=de_CH") : PrintLine(1)
                    FileClose(filenumber)
                Case "Turkish F"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=tr_f") : PrintLine(1)
                    FileClose(filenumber)
                Case "Turkish Q"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=tr") : PrintLine(1)
                    FileClose(filenumber)

                Case "United Kingdom"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=gb") : PrintLine(1)
                    FileClose(filenumber)
                Case "United Stated English"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=us") : PrintLine(1)
                    FileClose(filenumber)
                Case "United States International"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Keyboard=us_intl") : PrintLine(1)
                    FileClose(filenumber)
            End Select
        End If
        ' MouseSpeed uses 0, 1 and 2 from slow to fast, with "Medium (Default)" as 1. Any other
        ' text writes nothing.
        If mousespeed <> "" Then
            Select Case mousespeed
                Case "Slow"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "MouseSpeed=0") : PrintLine(1)
                    FileClose(filenumber)
                Case "Medium (Default)"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "MouseSpeed=1") : PrintLine(1)
                    FileClose(filenumber)
                Case "Fast"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "MouseSpeed=2") : PrintLine(1)
                    FileClose(filenumber)
            End Select
        End If
        ' MouseSwap writes 1 for "Yes" and 0 for "No". Any other non-empty text writes no line.
        If mouseswap <> "" Then
            Select Case mouseswap
                Case "Yes"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "MouseSwap=1") : PrintLine(1)
                    FileClose(filenumber)
                Case "No"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "MouseSwap=0") : PrintLine(1)
                    FileClose(filenumber)
            End Select
        End If
        ' The RepeatDelay number is the entry's position in the list, from 0 for "1/5" up to 7 for
        ' "No Repeat". For example, "1/2" is the fourth entry and writes "RepeatDelay=3".
        If repeatdelay <> "" Then
            Select Case repeatdelay
                Case "1/5"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatDelay=0") : PrintLine(1)
                    FileClose(filenumber)
                Case "1/4"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatDelay=1") : PrintLine(1)
                    FileClose(filenumber)
                Case "1/3 (default)"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatDelay=2") : PrintLine(1)
                    FileClose(filenumber)
                Case "1/2"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatDelay=3") : PrintLine(1)
                    FileClose(filenumber)
                Case "3/4"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatDelay=4") : PrintLine(1)
                    FileClose(filenumber)
                Case "1"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatDelay=5") : PrintLine(1)
                    FileClose(filenumber)
                Case "2"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatDelay=6") : PrintLine(1)
                    FileClose(filenumber)
                Case "No Repeat"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatDelay=7") : PrintLine(1)
                    FileClose(filenumber)
            End Select
        End If
        ' RepeatRate matches the same three texts as MouseSpeed and uses the same 0 to 2 scale.
        If repeatrate <> "" Then
            Select Case repeatrate
                Case "Slow"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatRate=0") : PrintLine(1)
                    FileClose(filenumber)
                Case "Medium (Default)"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatRate=1") : PrintLine(1)
                    FileClose(filenumber)
                Case "Fast"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "RepeatRate=2") : PrintLine(1)
                    FileClose(filenumber)
            End Select
        End If
        ' CursorHideDelay is copied as entered, with no mapping.
        If CursorHideDelay <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "CursorHideDelay=" & CursorHideDelay) : PrintLine(1)
            FileClose(filenumber)
        End If
        ' Both keys go on one line, separated by a space, and the certificate text follows Certs=
        ' without quotes. This line is written before the Language line, because the order of
        ' these write blocks, not the checks above, sets the order in the file.
        If importcert <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "ImportCert=yes Certs=" & importcert) : PrintLine(1)
            FileClose(filenumber)
        End If

        ' Language maps a display name to a locale with a UTF-8 suffix; for example, "Swiss
        ' Italian" writes "Language=it_CH.UTF-8". The same display name can map differently from
        ' the keyboard list: "French Canadian" is "ca_fr" there and "fr_CA.UTF-8" here.
        If Language <> "" Then
            Select Case Language
                Case "Swiss German"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=de_CH.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "German"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=de_DE.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "English, Great Britain"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=en_GB.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "English, United States"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=en_US.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "Spanish Spain"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=es_ES.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "French Canadian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=fr_CA.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "French"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=fr_FR.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "Swiss Italian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=it_CH.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "Italian"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=it_IT.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "Dutch"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=nl_NL.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "Chinese(Simplified)"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=zh_CN.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "Japanese"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=ja_JP.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "Korean"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=ko_KR.UTF-8") : PrintLine(1)
                    FileClose(filenumber)
                Case "Turkish"
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Language=tr_TR.UTF-8") : PrintLine(1)
                    FileClose(filenumber)

            End Select
        End If
        ' The banner text follows BannerMsg= as entered, without quotes, on the same line as
        ' EnableBanner=yes.
        If banner <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "EnableBanner=yes BannerMsg=" & banner) : PrintLine(1)
            FileClose(filenumber)
        End If

        ' Serial parameters are added in the fixed order Baud, Parity, Stop, Size, Flow, and the
        ' first empty one cuts off all the rest. For example, serial "1", baud "9600", parity
        ' empty and stop "1" gives "Serial=1 Baud=9600": Stop is dropped even though it is set.
        If serial <> "" Then
            If baud <> "" Then
                If parity <> "" Then
                    If ser_stop <> "" Then
                        If ser_size <> "" Then
                            If flow <> "" Then
                                FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                                ' This is the full form, reached only when all six serial inputs
                                ' are non-empty. Each pair is separated by a single space.
                                Print(filenumber, "Serial=" & serial & " Baud=" & baud & " Parity=" & parity & " Stop=" & ser_stop & " Size=" & ser_size & " Flow=" & flow) : PrintLine(1)
                                FileClose(filenumber)

                            Else
                                FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                                Print(filenumber, "Serial=" & serial & " Baud=" & baud & " Parity=" & parity & " Stop=" & ser_stop & " Size=" & ser_size) : PrintLine(1)
                                FileClose(filenumber)
                            End If

                        Else
                            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                            Print(filenumber, "Serial=" & serial & " Baud=" & baud & " Parity=" & parity & " Stop=" & ser_stop) : PrintLine(1)
                            FileClose(filenumber)
                        End If

                    Else
                        FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                        Print(filenumber, "Serial=" & serial & " Baud=" & baud & " Parity=" & parity) : PrintLine(1)
                        FileClose(filenumber)
                    End If

                Else
                    FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                    Print(filenumber, "Serial=" & serial & " Baud=" & baud) : PrintLine(1)
                    FileClose(filenumber)
                End If

            Else
                FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
                Print(filenumber, "Serial=" & serial) : PrintLine(1)
                FileClose(filenumber)

            End If

        End If
        ' BeepVolume and AudioVolume are written as entered, each on its own line.
        If beepvolume <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "BeepVolume=" & beepvolume) : PrintLine(1)
            FileClose(filenumber)

        End If
        If audiovolume <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "AudioVolume=" & audiovolume) : PrintLine(1)
            FileClose(filenumber)

        End If

        ' AudioMute comes only from CheckBox12 being checked. An unchecked box writes nothing, not
        ' "no".
        If CheckBox12.Checked = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "AudioMute=yes") : PrintLine(1)
            FileClose(filenumber)
        End If
        ' MicVolume is written as entered, the last line of the General 2 keys.
        If micvol <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "MicVolume=" & micvol) : PrintLine(1)
            FileClose(filenumber)

        End If
        ' The Display section has a single input, so its heading and its one line appear together
        ' or not at all.
        If resolution <> "" Then
            enabledisplay = True
        End If

        If enabledisplay = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, ";*                           Display                         *") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, "")
            FileClose(filenumber)
        End If
        If resolution <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "Resolution=" & resolution) : PrintLine(1)
            FileClose(filenumber)
        End If
        ' The Time heading appears when any of timeserver, timeformat or timezone is set, and each
        ' then writes its own line.
        If timeserver <> "" Then
            enabletime = True
        End If
        If timeformat <> "" Then
            enabletime = True
        End If
        If timezone <> "" Then
            enabletime = True
        End If
        If enabletime = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, ";*                             Time                          *") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, "")
            FileClose(filenumber)
        End If
        If timeserver <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "Timeserver=" & timeserver) : PrintLine(1)
            FileClose(filenumber)
        End If
        If timeformat <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            ' Chr(34) puts double quotes around the format, so a value X is written as
            ' Timeformat="X".
            Print(filenumber, "Timeformat=" & Chr(34) & timeformat & Chr(34)) : PrintLine(1)
            FileClose(filenumber)
        End If
        ' timezone is joined with its region and city in the field itself, so after the call the
        ' field holds the joined text, not what was entered.
        If timezone <> "" Then
            If timezoneregion <> "" Then
                ' The city is added only when a region is set. With timezone "A", region "B" and
                ' city "C" the line is TimeZone="A/B/C" ManualOverride=1; with no region, the city
                ' is ignored and only "A" is written.
                timezone = timezone & "/" & timezoneregion
                If timezonecity <> "" Then
                    timezone = timezone & "/" & timezonecity
                End If
            End If
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            ' ManualOverride=1 is added to every TimeZone line this method writes.
            Print(filenumber, "TimeZone=" & Chr(34) & timezone & Chr(34) & " ManualOverride=1") : PrintLine(1)
            FileClose(filenumber)
        End If
        ' The Network heading appears when any of these eight inputs is set: six text fields and
        ' check boxes 10 and 19.
        If ethernetspeed <> "" Then
            enablenetwork = True
        End If
        If changeadmin <> "" Then
            enablenetwork = True
        End If
        If changeroot <> "" Then
            enablenetwork = True
        End If
        If changeguest <> "" Then
            enablenetwork = True
        End If
        If addtoetc <> "" Then
            enablenetwork = True
        End If
        If terminalname <> "" Then
            enablenetwork = True
        End If
        If CheckBox10.Checked = True Then
            enablenetwork = True
        End If
        If CheckBox19.Checked = True Then
            enablenetwork = True
        End If
        If enablenetwork = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, ";*                           Network                         *") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, "")
            FileClose(filenumber)
        End If
        ' Network lines go out as EthernetSpeed, PermitSSHRootLogin, TerminalName, AddToEtcHosts,
        ' the three password changes and DisableVNC, followed by the VNC lines. The order of these
        ' blocks sets their order in the file.
        If ethernetspeed <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "EthernetSpeed=" & ethernetspeed) : PrintLine(1)
            FileClose(filenumber)
        End If
        If (CheckBox19.Checked = True) Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "PermitSSHRootLogin=yes") : PrintLine(1)
            FileClose(filenumber)
        End If
        If terminalname <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "TerminalName=" & terminalname) : PrintLine(1)
            FileClose(filenumber)
        End If
        If addtoetc <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "AddToEtcHosts=" & addtoetc) : PrintLine(1)
            FileClose(filenumber)
        End If
        ' Each password value follows its key as entered, on its own line.
        If changeadmin <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "ChangeAdminPassword=" & changeadmin) : PrintLine(1)
            FileClose(filenumber)
        End If
        If changeguest <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "ChangeGuestPassword=" & changeguest) : PrintLine(1)
            FileClose(filenumber)
        End If
        If changeroot <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "ChangeRootPassword=" & changeroot) : PrintLine(1)
            FileClose(filenumber)
        End If
        If CheckBox10.Checked = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "DisableVNC=yes") : PrintLine(1)
            FileClose(filenumber)
        End If
        ' The maxvncd, CheckBox6, CheckBox16 and vncpwd lines are written after the network lines.
        ' None of them takes part in setting enablenetwork.
        If maxvncd <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "maxvncd=" & maxvncd) : PrintLine(1)
            FileClose(filenumber)
        End If
        ' These check boxes write a line only when checked. There is no "=0" form for an unchecked
        ' box.
        If CheckBox6.Checked = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "UsePasswd=1") : PrintLine(1)
            FileClose(filenumber)
        End If
        If CheckBox16.Checked = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "VncPrompt=1") : PrintLine(1)
            FileClose(filenumber)
        End If

        If vncpwd <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "VncPasswd=" & vncpwd) : PrintLine(1)
            FileClose(filenumber)
        End If
        ' The Printing heading appears when any of five conditions holds: a printer map file, a
        ' local printer port, CheckBox37, a JetDirect host, or an SMB host and share name
        ' together.
        If printermapfile <> "" Then
            enableprinting = True
        End If
        If printerport <> "" Then
            enableprinting = True
        End If
        If CheckBox37.Checked = True Then : enableprinting = True : End If
        ' And compares both strings here, so a host alone or a share name alone does not raise the
        ' Printing heading.
        If smbhost <> "" And smbsharename <> "" Then
            enableprinting = True
        End If
        If jdhost <> "" Then
            enableprinting = True
        End If
        If enableprinting = True Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, ";*                          Printing                         *") : PrintLine(1)
            Print(filenumber, ";*************************************************************") : PrintLine(1)
            Print(filenumber, "") : PrintLine(1)
            Print(filenumber, "")
            FileClose(filenumber)
        End If
        ' The printer map file name is written as entered after PrinterMap=.
        If printermapfile <> "" Then
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, "PrinterMap=" & printermapfile) : PrintLine(1)
            FileClose(filenumber)
        End If
        ' The local printer line is built piece by piece, and each present part ends with a space;
        ' Name and ModelID are quoted. For example, port "LPT1", name "Office", no model ID and
        ' only CheckBox28 checked gives Printer=LPT1 Name="Office" Enable=yes with a trailing
        ' space.
        If printerport <> "" Then
            localprinterstring = "Printer=" & printerport & " "
            If printername <> "" Then
                localprinterstring = localprinterstring & "Name=" & Chr(34) & printername & Chr(34) & " "
            End If
            If printerid <> "" Then
                localprinterstring = localprinterstring & "ModelID=" & Chr(34) & printerid & Chr(34) & " "
            End If
            If CheckBox28.Checked = True Then : localprinterstring = localprinterstring & "Enable=yes " : End If
            If CheckBox29.Checked = True Then : localprinterstring = localprinterstring & "EnableLPD=yes" : End If
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, localprinterstring) : PrintLine(1)
            FileClose(filenumber)
        End If
        ' The LPD printer line depends only on CheckBox37, so with every LPD text field empty it
        ' still writes "Printer=LPD ". Name and Host are written without quotes, while Queue and
        ' ModelID are quoted.
        If CheckBox37.Checked = True Then
            lpdprinterstring = "Printer=LPD "
            If lpdprintername <> "" Then
                lpdprinterstring = lpdprinterstring & "Name=" & lpdprintername & " "
            End If
            If lpdhosts <> "" Then
                lpdprinterstring = lpdprinterstring & "Host=" & lpdhosts & " "
            End If
            If lpdqueue <> "" Then
                lpdprinterstring = lpdprinterstring & "Queue=" & Chr(34) & lpdqueue & Chr(34) & " "
            End If
            If lpdprinterid <> "" Then
                lpdprinterstring = lpdprinterstring & "ModelID=" & Chr(34) & lpdprinterid & Chr(34) & " "
            End If
            If CheckBox27.Checked = True Then : lpdprinterstring = lpdprinterstring & "Enable=yes " : End If
            If CheckBox5.Checked = True Then : lpdprinterstring = lpdprinterstring & "EnableLPD=yes" : End If
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, lpdprinterstring) : PrintLine(1)
            FileClose(filenumber)
        End If
        ' The JetDirect line follows the same pattern, keyed on jdhost, with quoted Name and
        ' ModelID. CheckBox91 adds Enable=yes and CheckBox22 adds EnableLPD=yes.
        If jdhost <> "" Then
            jdprinterstring = "JetDirectPrinter=" & jdhost & " "
            If jdname <> "" Then
                jdprinterstring = jdprinterstring & "Name=" & Chr(34) & jdname & Chr(34) & " "
            End If
            If jdprinterid <> "" Then
                jdprinterstring = jdprinterstring & "ModelID=" & Chr(34) & jdprinterid & Chr(34) & " "
            End If
            If CheckBox91.Checked = True Then : jdprinterstring = jdprinterstring & "Enable=yes " : End If
            If CheckBox22.Checked = True Then : jdprinterstring = jdprinterstring & "EnableLPD=yes" : End If
            FileOpen(filenumber, ausgabe, OpenMode.Append, OpenAccess.Write, OpenShare.LockWrite)
            Print(filenumber, jdprinterstring) : PrintLine(1)
            FileClose(filenumber)
        End If
        ' When displayconf is True, nothing is copied or deleted, and the finished working file
        ' stays at ausgabe.
        If displayconf = False Then
            ' AllDialogs shows the Windows copy dialogs, including an overwrite prompt if wlx.ini
            ' already exists in the target folder. DoNothing makes a cancel return without an
            ' OperationCanceledException.
            Microsoft.VisualBasic.FileIO.FileSystem.CopyFile(ausgabe, ausgabepfad, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ' The working file is removed after the copy, so only wlx.ini in the chosen folder
            ' remains. The next run then starts from an empty working file.
            My.Computer.FileSystem.DeleteFile(ausgabe)

            ' The confirmation appears only when guilanguage is exactly "en-US" or "de". Any other
            ' value shows no message, and both texts name the folder, not the full file path.
            If GlobalVar.guilanguage = "en-US" Then : MessageBox.Show("The file wlx.ini was successfully created in folder " & filepath, "Save") : End If
            If GlobalVar.guilanguage = "de" Then : MessageBox.Show("Die Datei wlx.ini wurde erfolgreich im Ordner " & filepath & " gespeichert", "Speichern") : End If
        End If
    End Sub
End Class
