Imports System.Web

Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Records the root path and strips each of \ : * ? | &lt; &gt; and " from it, showing one
    ''' message per kind of character found. Writing TextBox2.Text back raises this handler again
    ''' before the current call continues. The nested call cleans the rest and stores its result in
    ''' the rootpath field, so the outer call's remaining checks find nothing left to remove.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Reads the box into the shared rootpath field. Every check below tests and rewrites that
        ' field, not a local copy, so cleanup done by a nested call carries back into this call.
        ' Example: typing "a:b*c" makes this call remove ":" and write "ab*c". The nested call
        ' removes "*" and writes "abc", and a third call finds nothing to do. Back here rootpath
        ' is already "abc", so the "*" check fails, and the user sees two messages in total.
        rootpath = TextBox2.Text
        ' Contains and Replace compare ordinally, so only the exact character is matched. Every
        ' check shows the same full message. A path with three kinds of forbidden character gives
        ' three identical message boxes, one per kind, never one per occurrence.
        If rootpath.Contains(":") Then
            ' Only "en-US" and "de" get a message. For any other GlobalVar.guilanguage value the
            ' character is still removed, without a message.
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("The characters \, :, *, ?, |, <, > and "" are not allowed", "Error")
                Case "de"
                    MessageBox.Show("Die Zeichen \, :, *, ?, |, <, > und "" sind nicht erlaubt", "Fehler")
            End Select
            ' Replace removes every occurrence, not just the first. For "C:\wtos" this step gives
            ' "C\wtos", and the backslash check further down then gives "Cwtos".
            rootpath = rootpath.Replace(":", "")
            ' Writing the cleaned text back starts the nested call before this one goes on. That
            ' call sees text without colons, so it cannot report or remove a colon a second time.
            TextBox2.Text = rootpath
        End If
        ' This block runs only in the call that first finds an asterisk in rootpath. In an outer
        ' call whose earlier write already set off a nested cleanup, the field holds no asterisk
        ' any more and the test fails.
        If rootpath.Contains("*") Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("The characters \, :, *, ?, |, <, > and "" are not allowed", "Error")
                Case "de"
                    MessageBox.Show("Die Zeichen \, :, *, ?, |, <, > und "" sind nicht erlaubt", "Fehler")
            End Select
            ' Replace drops every asterisk at once, so "a**b" becomes "ab" with a single message.
            rootpath = rootpath.Replace("*", "")
            TextBox2.Text = rootpath
        End If
        ' The pipe check follows the same pattern: report once, remove all, write back and let the
        ' nested call handle the rest.
        If rootpath.Contains("|") Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("The characters \, :, *, ?, |, <, > and "" are not allowed", "Error")
                Case "de"
                    MessageBox.Show("Die Zeichen \, :, *, ?, |, <, > und "" sind nicht erlaubt", "Fehler")
            End Select
            rootpath = rootpath.Replace("|", "")
            TextBox2.Text = rootpath
        End If
        ' Chr(34) is the double quote. It is written this way because a quote inside a VB string
        ' literal must be doubled, as in the message text.
        If rootpath.Contains(Chr(34)) Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("The characters \, :, *, ?, |, <, > and "" are not allowed", "Error")
                Case "de"
                    MessageBox.Show("Die Zeichen \, :, *, ?, |, <, > und "" sind nicht erlaubt", "Fehler")
            End Select
            rootpath = rootpath.Replace(Chr(34), "")
            ' After this write the nested call continues with the question mark and angle bracket
            ' checks on text that no longer has quotes.
            TextBox2.Text = rootpath
        End If
        ' The question mark is removed like the others, so a typed "wtos?" is stored as "wtos".
        If rootpath.Contains("?") Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("The characters \, :, *, ?, |, <, > and "" are not allowed", "Error")
                Case "de"
                    MessageBox.Show("Die Zeichen \, :, *, ?, |, <, > und "" sind nicht erlaubt", "Fehler")
            End Select
            rootpath = rootpath.Replace("?", "")
            TextBox2.Text = rootpath
        End If
        If rootpath.Contains(">") Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("The characters \, :, *, ?, |, <, > and "" are not allowed", "Error")
                Case "de"
                    MessageBox.Show("Die Zeichen \, :, *, ?, |, <, > und "" sind nicht erlaubt", "Fehler")
            End Select
            rootpath = rootpath.Replace(">", "")
            TextBox2.Text = rootpath
        End If
        ' The two angle brackets are checked separately, so "<x>" shows two messages, one from
        ' each check.
        If rootpath.Contains("<") Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("The characters \, :, *, ?, |, <, > and "" are not allowed", "Error")
                Case "de"
                    MessageBox.Show("Die Zeichen \, :, *, ?, |, <, > und "" sind nicht erlaubt", "Fehler")
            End Select
            rootpath = rootpath.Replace("<", "")
            TextBox2.Text = rootpath
        End If
        ' Only the backslash is removed here. Forward slashes pass through, so "share/wtos" stays
        ' as typed.
        If rootpath.Contains("\") Then
            Select Case GlobalVar.guilanguage
                Case "en-US"
                    MessageBox.Show("The characters \, :, *, ?, |, <, > and "" are not allowed", "Error")
                Case "de"
                    MessageBox.Show("Die Zeichen \, :, *, ?, |, <, > und "" sind nicht erlaubt", "Fehler")
            End Select
            ' Backslashes are removed last. A path such as "\\server\share" contains no other
            ' forbidden character, so it becomes "servershare" after one message.
            rootpath = rootpath.Replace("\", "")
            ' After this write the nested call finds no forbidden character left. It makes no
            ' write of its own, so the chain of calls ends here.
            TextBox2.Text = rootpath
        End If
    End Sub

    ''' <summary>
    ''' Records the FTP user name. Before that, it may fill the server box with a placeholder.
    ''' </summary>
    Private Sub TextBox76_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.TextChanged
        ' As in the handlers below, a placeholder is filled into an empty related field only while
        ' GlobalVar.newconfig is False. With newconfig True every such default is skipped and the
        ' fields stay empty.
        If TextBox1.Text = "" And GlobalVar.newconfig = False Then
            ' Setting TextBox1.Text raises TextBox1's TextChanged event, so any handler on that
            ' box sees the placeholder as though it had been typed.
            TextBox1.Text = "Your Fileserver"
        End If
        ' Stored on every keystroke with no trimming or check, so the field always mirrors the
        ' box, empty text included.
        ftpusername = TextBox76.Text
    End Sub

    ''' <summary>
    ''' Same pattern as the user name handler: fill the server placeholder if needed, then record
    ''' the password.
    ''' </summary>
    Private Sub TextBox77_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77.TextChanged
        If TextBox1.Text = "" And GlobalVar.newconfig = False Then
            TextBox1.Text = "Your Fileserver"
        End If
        ' Kept as the same plain string the box holds, updated on each change.
        ftppassword = TextBox77.Text
    End Sub

    ''' <summary>
    ''' SelectedIndexChanged fires only when the selected item changes. If the box allows typing,
    ''' text typed without picking an item is not recorded by this handler.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        autoload = ComboBox1.Text
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Writes from code also land here, as with the placeholder set by TextBox79_TextChanged,
        ' so WDM never differs from the box's text.
        WDM = TextBox3.Text
    End Sub

    Private Sub TextBox79_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox79.TextChanged
        ' Setting TextBox3.Text raises TextBox3_TextChanged, so WDM itself becomes "Your
        ' WDMserver", not just the displayed text.
        If TextBox3.Text = "" And GlobalVar.newconfig = False Then
            TextBox3.Text = "Your WDMserver"
        End If
        ' The retry count is kept as text. Nothing here checks that it is a number, so an entry
        ' such as "abc" is stored as it stands.
        WDMRetries = TextBox79.Text
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        ' Stored as typed on every change, including when the box is emptied.
        community = TextBox6.Text
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox10.SelectedIndexChanged
        ' VB identifiers ignore case, so Combobox10 in the Handles clause and ComboBox10 name the
        ' same control. The same holds for every Combobox and ComboBox pair in this class.
        fastdisconnect = Combobox10.Text
    End Sub

    Private Sub TextBox97_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox97.TextChanged
        ' TextBox97 and TextBox72 show one shared domain list. Each handler copies its text into
        ' the other box, which raises the other box's handler, and domainlist ends equal to
        ' whichever box was edited last.
        domainlist = TextBox97.Text
        ' The second hop writes back exactly the text the box already holds, so no further change
        ' event follows, and the exchange stops after one round.
        TextBox72.Text = domainlist
    End Sub

    Private Sub TextBox72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.TextChanged
        domainlist = TextBox72.Text
        ' Example: typing "a.local" in TextBox72 stores it and copies it to TextBox97. That box's
        ' handler stores the same text again and writes it back to TextBox72 unchanged.
        TextBox97.Text = domainlist
    End Sub

    Private Sub ComboBox33_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox33.SelectedIndexChanged
        ' Recorded from the text of the picked item.
        privilege = Combobox33.Text
    End Sub

    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.TextChanged
        ' Stored as typed. Nothing here checks that it is a well-formed address.
        formurl = TextBox37.Text
    End Sub

    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged
        ' Kept as text, with no check that it holds a number.
        inactivetimer = TextBox39.Text
    End Sub

    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        ' Stored unchanged on every keystroke.
        Includepath = TextBox40.Text
    End Sub

    Private Sub ComboBox34_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox34.SelectedIndexChanged
        ' The port is recorded only here. The COM1 default set from the baud handler reaches this
        ' field only by raising this event.
        serial = Combobox34.Text
    End Sub

    Private Sub ComboBox35_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox35.SelectedIndexChanged
        ' The baud rate is recorded before the port default is applied, so this field never waits
        ' on the chain.
        baud = Combobox35.Text
        ' The serial settings default backwards in a chain of COM1, 9600, None, 1, 8, None. Each
        ' handler fills only the box just before its own, so choosing a later setting first does
        ' not fill the whole group directly.
        If ComboBox34.Text = "" And GlobalVar.newconfig = False Then
            ' If COM1 is one of ComboBox34's items, setting Text selects it and raises
            ' ComboBox34_SelectedIndexChanged, which stores serial. The default is then recorded,
            ' not only displayed.
            ComboBox34.Text = "COM1"
        End If
    End Sub

    Private Sub ComboBox36_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox36.SelectedIndexChanged
        parity = Combobox36.Text
        If ComboBox35.Text = "" And GlobalVar.newconfig = False Then
            ' Selecting 9600 through Text raises ComboBox35's handler when it matches an item.
            ' That handler may then fill the port, so one pick can walk the chain back through
            ' several boxes.
            ComboBox35.Text = "9600"
        End If
    End Sub

    Private Sub ComboBox37_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox37.SelectedIndexChanged
        ser_stop = Combobox37.Text
        If ComboBox36.Text = "" And GlobalVar.newconfig = False Then
            ' Like the other links in the serial chain, this only fills an empty parity box. A
            ' parity already chosen is never overwritten.
            ComboBox36.Text = "None"
        End If
    End Sub

    Private Sub ComboBox38_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox38.SelectedIndexChanged
        ser_size = Combobox38.Text
        If ComboBox37.Text = "" And GlobalVar.newconfig = False Then
            ' One stop bit is the default here, set through Text and so passed on to ComboBox37's
            ' handler when it matches an item.
            ComboBox37.Text = "1"
        End If
    End Sub

    Private Sub ComboBox39_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox39.SelectedIndexChanged
        flow = Combobox39.Text
        If ComboBox38.Text = "" And GlobalVar.newconfig = False Then
            ' Example with newconfig False and all serial boxes empty: picking a flow setting sets
            ' ComboBox38 to 8. If that matches an item, ComboBox38's handler stores ser_size and
            ' sets ComboBox37 to 1, and so on back to COM1. Each empty box is filled in turn
            ' through its own handler.
            ComboBox38.Text = "8"
        End If
    End Sub

    ''' <summary>
    ''' This handler also runs when Combobox56 changes. A touch-reverse change therefore also
    ''' refreshes touch from Combobox40 and may default flow to None.
    ''' </summary>
    Private Sub ComboBox40_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox40.SelectedIndexChanged, Combobox56.SelectedIndexChanged
        ' touch always reads Combobox40, even when the event came from Combobox56. The sender
        ' argument is not used to tell the two apart.
        touch = Combobox40.Text
        If ComboBox39.Text = "" And GlobalVar.newconfig = False Then
            ' Defaulting flow to None raises ComboBox39's handler when None is an item, which
            ' continues the serial chain down to the port.
            ComboBox39.Text = "None"
        End If
    End Sub

    Private Sub ComboBox56_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox56.SelectedIndexChanged
        ' When Combobox56 changes, this handler and the shared Combobox40 handler both run. If the
        ' Yes default below selects an item, the nested event records touch as "Yes" whichever
        ' handler ran first.
        touchreverse = Combobox56.Text
        If ComboBox40.Text = "" And GlobalVar.newconfig = False Then
            ' Only an empty touch box is filled. An existing touch setting is never replaced.
            ComboBox40.Text = "Yes"
        End If
    End Sub

    Private Sub ComboBox48_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox48.SelectedIndexChanged
        touchtype = Combobox48.Text
        If ComboBox56.Text = "" And GlobalVar.newconfig = False Then
            ' If No is an item, this raises both handlers wired to Combobox56, so one touch-type
            ' pick can also fill touch and flow through the chain.
            ComboBox56.Text = "No"
        End If
    End Sub

    Private Sub ComboBox24_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox24.SelectedIndexChanged
        ' Setting this box from the monitor defaults below also lands here when 1024x768 matches
        ' an item.
        resolution = Combobox24.Text
    End Sub

    Private Sub ComboBox25_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox25.SelectedIndexChanged
        ' Any first-monitor setting fills an empty resolution with 1024x768.
        If ComboBox24.Text = "" And GlobalVar.newconfig = False Then
            ' The resolution default is applied before the refresh rate is stored. Setting Text
            ' raises ComboBox24_SelectedIndexChanged when 1024x768 is an item, and that handler
            ' stores resolution.
            ComboBox24.Text = "1024x768"
        End If
        dis_refresh = Combobox25.Text
    End Sub

    Private Sub ComboBox90_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox90.SelectedIndexChanged
        If ComboBox24.Text = "" And GlobalVar.newconfig = False Then
            ComboBox24.Text = "1024x768"
        End If
        ' Rotation is recorded whatever the resolution holds. The default above only affects the
        ' resolution box.
        dis_rotate = Combobox90.Text
    End Sub

    ''' <summary>
    ''' NumericUpDown keeps Value between its Minimum and Maximum, so each gamma field holds a
    ''' number in that range, turned into text by CStr.
    ''' </summary>
    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged
        If ComboBox24.Text = "" And GlobalVar.newconfig = False Then
            ComboBox24.Text = "1024x768"
        End If
        ' CStr formats the Decimal with the current culture, so 1.5 becomes "1,5" under a German
        ' culture and "1.5" under en-US.
        rgamma = CStr(NumericUpDown8.Value)
    End Sub

    Private Sub NumericUpDown9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown9.ValueChanged
        If ComboBox24.Text = "" And GlobalVar.newconfig = False Then
            ComboBox24.Text = "1024x768"
        End If
        ' Green gamma follows the red gamma pattern, including the culture-dependent decimal
        ' separator.
        ggamma = CStr(NumericUpDown9.Value)
    End Sub

    Private Sub NumericUpDown10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown10.ValueChanged
        If ComboBox24.Text = "" And GlobalVar.newconfig = False Then
            ComboBox24.Text = "1024x768"
        End If
        ' Blue gamma follows the same pattern. The three channels are stored as separate text
        ' fields.
        bgamma = CStr(NumericUpDown10.Value)
    End Sub

    Private Sub ComboBox88_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox88.SelectedIndexChanged
        ' Second-monitor resolution, filled by the Mon2 handlers below when empty.
        resolution_Mon2 = Combobox88.Text
    End Sub

    Private Sub ComboBox89_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox89.SelectedIndexChanged
        ' The second monitor follows the same rule through ComboBox88.
        If ComboBox88.Text = "" And GlobalVar.newconfig = False Then
            ComboBox88.Text = "1024x768"
        End If
        ' The refresh rate is stored after the resolution default, mirroring the first monitor.
        dis_refresh_Mon2 = Combobox89.Text
    End Sub

    Private Sub ComboBox91_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox91.SelectedIndexChanged
        If ComboBox88.Text = "" And GlobalVar.newconfig = False Then
            ComboBox88.Text = "1024x768"
        End If
        ' Only ComboBox88 is defaulted for the second monitor. The first-monitor boxes are not
        ' touched here.
        dis_rotate_Mon2 = Combobox91.Text
    End Sub

    Private Sub NumericUpDown11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown11.ValueChanged
        If ComboBox88.Text = "" And GlobalVar.newconfig = False Then
            ComboBox88.Text = "1024x768"
        End If
        ' Same culture-dependent CStr formatting as the first monitor's red gamma.
        rgamma_Mon2 = CStr(NumericUpDown11.Value)
    End Sub

    Private Sub NumericUpDown12_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown12.ValueChanged
        If ComboBox88.Text = "" And GlobalVar.newconfig = False Then
            ComboBox88.Text = "1024x768"
        End If
        ' Second-monitor green gamma, stored as text.
        ggamma_Mon2 = CStr(NumericUpDown12.Value)
    End Sub

    Private Sub NumericUpDown13_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown13.ValueChanged
        If ComboBox88.Text = "" And GlobalVar.newconfig = False Then
            ComboBox88.Text = "1024x768"
        End If
        ' Second-monitor blue gamma, stored as text.
        bgamma_Mon2 = CStr(NumericUpDown13.Value)
    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        ' The colour is stored as typed, with no format check.
        deskcolor = TextBox25.Text
    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged
        ' This handler also runs when the layout handler fills in the wallpaper name.
        desktop = TextBox35.Text
    End Sub

    Private Sub ComboBox32_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox32.SelectedIndexChanged
        ' Setting TextBox35.Text raises TextBox35_TextChanged, so desktop is recorded as
        ' "Wallpaper.jpg".
        If TextBox35.Text = "" And GlobalVar.newconfig = False Then
            TextBox35.Text = "Wallpaper.jpg"
        End If
        ' The layout is recorded after the wallpaper default, so a layout pick with an empty
        ' wallpaper box stores both.
        desk_layout = Combobox32.Text
    End Sub

    Private Sub ComboBox26_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox26.SelectedIndexChanged
        ' The screensaver timeout is recorded here, including when the "10 Minutes" default
        ' selects an item.
        screensaver = Combobox26.Text
    End Sub

    Private Sub ComboBox27_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox27.SelectedIndexChanged
        If ComboBox26.Text = "" And GlobalVar.newconfig = False Then
            ' Both the timeout and the lock box are filled before scr_type is stored. Each
            ' default, if it selects an item, raises that box's handler. The lock box's handler
            ' then finds the timeout already set.
            ComboBox26.Text = "10 Minutes"
        End If
        If ComboBox45.Text = "" And GlobalVar.newconfig = False Then
            ' "no" is lower case here. If the list's items differ in case, whether this text
            ' selects an item depends on the combo box's matching.
            ComboBox45.Text = "no"
        End If
        scr_type = Combobox27.Text
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        If ComboBox26.Text = "" And GlobalVar.newconfig = False Then
            ComboBox26.Text = "10 Minutes"
        End If
        If ComboBox45.Text = "" And GlobalVar.newconfig = False Then
            ComboBox45.Text = "no"
        End If
        ' Unlike the other defaults, this overwrites ComboBox27 whenever newconfig is False, even
        ' if another screensaver type was already chosen. Entering an image therefore sets the
        ' type to Moving Image.
        If GlobalVar.newconfig = False Then
            ' If Moving Image is an item and not already selected, this raises ComboBox27's
            ' handler. That handler stores scr_type and repeats the two defaults above, which it
            ' now finds filled.
            ComboBox27.Text = "Moving Image"
        End If
        ' The image name is stored on every keystroke, after the type has already been forced.
        scr_image = TextBox26.Text
    End Sub

    Private Sub ComboBox45_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox45.SelectedIndexChanged
        If ComboBox26.Text = "" And GlobalVar.newconfig = False Then
            ComboBox26.Text = "10 Minutes"
        End If
        ' The lock setting is recorded after the timeout default.
        lock_term = Combobox45.Text
    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        ' Also reached from the three time handlers below when they fill the placeholder.
        timeserver = TextBox24.Text
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox13.SelectedIndexChanged
        ' Setting TextBox24.Text raises TextBox24_TextChanged, so timeserver is stored as
        ' "Timeserver".
        If TextBox24.Text = "" And GlobalVar.newconfig = False Then
            TextBox24.Text = "Timeserver"
        End If
        ' The time format is recorded after the server placeholder is set.
        timeformat = Combobox13.Text
    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox15.SelectedIndexChanged
        If TextBox24.Text = "" And GlobalVar.newconfig = False Then
            TextBox24.Text = "Timeserver"
        End If
        ' A dd/mm/yyyy date suggests the 24-hour format and any other date format suggests
        ' 12-hour. With newconfig True this test fails and the Else test fails too, so no time
        ' format is filled in.
        If ComboBox15.Text = "dd/mm/yyyy" And GlobalVar.newconfig = False Then

            ' The inner test needs no newconfig check, because the outer condition already
            ' requires newconfig to be False.
            If ComboBox13.Text = "" Then
                ComboBox13.Text = "24-hour format"
            End If
        Else
            ' The Else branch is also reached when newconfig is True, which is why this inner test
            ' repeats the newconfig check.
            If ComboBox13.Text = "" And GlobalVar.newconfig = False Then
                ComboBox13.Text = "12-hour format"
            End If
        End If
        ' The date format is recorded last, after both defaults have been applied.
        dateformat = Combobox15.Text

    End Sub

    Private Sub CheckBox106_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Checkbox106.CheckedChanged
        If TextBox24.Text = "" And GlobalVar.newconfig = False Then
            TextBox24.Text = "Timeserver"
        End If
        ' The date default must come before the format test below. An empty date then becomes
        ' dd/mm/yyyy and pulls in the 24-hour format. This handler records no value of its own.
        If ComboBox15.Text = "" And GlobalVar.newconfig = False Then
            ' If dd/mm/yyyy is an item, this raises ComboBox15_SelectedIndexChanged, which fills
            ' the time format first. The test below then finds ComboBox13 set and leaves it.
            ComboBox15.Text = "dd/mm/yyyy"
        End If
        ' This repeats the date-to-time-format rule from the date handler, so the checkbox fills
        ' the format even when setting the date raised no event.
        If ComboBox15.Text = "dd/mm/yyyy" And GlobalVar.newconfig = False Then
            If ComboBox13.Text = "" Then
                ComboBox13.Text = "24-hour format"
            End If
        Else
            If ComboBox13.Text = "" And GlobalVar.newconfig = False Then
                ComboBox13.Text = "12-hour format"
            End If
        End If
    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox14.SelectedIndexChanged
        ' The time zone offset is recorded here, including when a daylight-saving box fills in GMT
        ' + 01:00.
        TimeZone = ComboBox14.Text
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox17.SelectedIndexChanged
        ' The daylight-saving controls fill earlier empty fields in a fixed order: zone GMT +
        ' 01:00, CheckBox22 on, start Mar/Last/Sun, end Oct/Last/Sun. Each handler fills only
        ' fields that come before its own in that order.
        If ComboBox14.Text = "" And GlobalVar.newconfig = False Then
            ComboBox14.Text = "GMT + 01:00"
        End If
        If CheckBox22.Checked = False And GlobalVar.newconfig = False Then
            ' The checkbox is only ever turned on here. If the user clears it, the next change to
            ' any daylight-saving box while newconfig is False ticks it again.
            CheckBox22.Checked = True
        End If
        Startmm = ComboBox17.Text
    End Sub

    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox19.SelectedIndexChanged
        If ComboBox14.Text = "" And GlobalVar.newconfig = False Then
            ComboBox14.Text = "GMT + 01:00"
        End If
        If CheckBox22.Checked = False And GlobalVar.newconfig = False Then
            CheckBox22.Checked = True
        End If
        If ComboBox17.Text = "" And GlobalVar.newconfig = False Then
            ' Each later handler repeats all earlier defaults rather than relying on events, so
            ' the fill works even when a default text matches no item.
            ComboBox17.Text = "Mar"
        End If
        Startww = ComboBox19.Text
    End Sub

    Private Sub ComboBox20_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox20.SelectedIndexChanged
        If ComboBox14.Text = "" And GlobalVar.newconfig = False Then
            ComboBox14.Text = "GMT + 01:00"
        End If
        If CheckBox22.Checked = False And GlobalVar.newconfig = False Then
            CheckBox22.Checked = True
        End If
        If ComboBox17.Text = "" And GlobalVar.newconfig = False Then
            ComboBox17.Text = "Mar"
        End If
        If ComboBox19.Text = "" And GlobalVar.newconfig = False Then
            ComboBox19.Text = "Last"
        End If
        Startdd = ComboBox20.Text
    End Sub

    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox18.SelectedIndexChanged
        If ComboBox14.Text = "" And GlobalVar.newconfig = False Then
            ComboBox14.Text = "GMT + 01:00"
        End If
        If CheckBox22.Checked = False And GlobalVar.newconfig = False Then
            CheckBox22.Checked = True
        End If
        If ComboBox17.Text = "" And GlobalVar.newconfig = False Then
            ComboBox17.Text = "Mar"
        End If
        If ComboBox19.Text = "" And GlobalVar.newconfig = False Then
            ComboBox19.Text = "Last"
        End If
        If ComboBox20.Text = "" And GlobalVar.newconfig = False Then
            ' The start day defaults to Sun, completing the Mar/Last/Sun start rule before the end
            ' month is stored.
            ComboBox20.Text = "Sun"
        End If
        Endmm = ComboBox18.Text
    End Sub

    Private Sub ComboBox22_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox22.SelectedIndexChanged
        If ComboBox14.Text = "" And GlobalVar.newconfig = False Then
            ComboBox14.Text = "GMT + 01:00"
        End If
        If CheckBox22.Checked = False And GlobalVar.newconfig = False Then
            CheckBox22.Checked = True
        End If
        If ComboBox17.Text = "" And GlobalVar.newconfig = False Then
            ComboBox17.Text = "Mar"
        End If
        If ComboBox19.Text = "" And GlobalVar.newconfig = False Then
            ComboBox19.Text = "Last"
        End If
        If ComboBox20.Text = "" And GlobalVar.newconfig = False Then
            ComboBox20.Text = "Sun"
        End If
        If ComboBox18.Text = "" And GlobalVar.newconfig = False Then
            ' The end month defaults to Oct before the end week is stored.
            ComboBox18.Text = "Oct"
        End If
        Endww = ComboBox22.Text
    End Sub

    Private Sub ComboBox21_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox21.SelectedIndexChanged
        If ComboBox14.Text = "" And GlobalVar.newconfig = False Then
            ComboBox14.Text = "GMT + 01:00"
        End If
        If CheckBox22.Checked = False And GlobalVar.newconfig = False Then
            CheckBox22.Checked = True
        End If
        If ComboBox17.Text = "" And GlobalVar.newconfig = False Then
            ComboBox17.Text = "Mar"
        End If
        If ComboBox19.Text = "" And GlobalVar.newconfig = False Then
            ComboBox19.Text = "Last"
        End If
        If ComboBox20.Text = "" And GlobalVar.newconfig = False Then
            ComboBox20.Text = "Sun"
        End If
        If ComboBox18.Text = "" And GlobalVar.newconfig = False Then
            ComboBox18.Text = "Oct"
        End If
        If ComboBox22.Text = "" And GlobalVar.newconfig = False Then
            ' The end week is filled before the end day is stored.
            ComboBox22.Text = "Last"
        End If
        Enddd = ComboBox21.Text
    End Sub

    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox16.SelectedIndexChanged
        If ComboBox14.Text = "" And GlobalVar.newconfig = False Then
            ComboBox14.Text = "GMT + 01:00"
        End If
        If CheckBox22.Checked = False And GlobalVar.newconfig = False Then
            CheckBox22.Checked = True
        End If
        If ComboBox17.Text = "" And GlobalVar.newconfig = False Then
            ComboBox17.Text = "Mar"
        End If
        If ComboBox19.Text = "" And GlobalVar.newconfig = False Then
            ComboBox19.Text = "Last"
        End If
        If ComboBox20.Text = "" And GlobalVar.newconfig = False Then
            ComboBox20.Text = "Sun"
        End If
        If ComboBox18.Text = "" And GlobalVar.newconfig = False Then
            ComboBox18.Text = "Oct"
        End If
        If ComboBox22.Text = "" And GlobalVar.newconfig = False Then
            ComboBox22.Text = "Last"
        End If
        If ComboBox21.Text = "" And GlobalVar.newconfig = False Then
            ' The standard-time handler is the only one here that fills every earlier field, the
            ' end day included.
            ComboBox21.Text = "Sun"
        End If
        ' Choosing GMT Standard Time overwrites the daylight name with GMT Daylight Time, whatever
        ' it held before.
        If ComboBox16.Text = "GMT Standard Time" And GlobalVar.newconfig = False Then
            ' If that name is an item, this raises ComboBox46's handler. That handler sees the
            ' standard-time box already filled and so does not copy a name back.
            ComboBox46.Text = "GMT Daylight Time"
        End If
        ' The standard-time name is recorded after all defaults and the daylight-name override.
        TimeZoneName = ComboBox16.Text
    End Sub

    Private Sub ComboBox46_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox46.SelectedIndexChanged
        If ComboBox14.Text = "" And GlobalVar.newconfig = False Then
            ComboBox14.Text = "GMT + 01:00"
        End If
        If CheckBox22.Checked = False And GlobalVar.newconfig = False Then
            CheckBox22.Checked = True
        End If
        If ComboBox17.Text = "" And GlobalVar.newconfig = False Then
            ComboBox17.Text = "Mar"
        End If
        If ComboBox19.Text = "" And GlobalVar.newconfig = False Then
            ComboBox19.Text = "Last"
        End If
        If ComboBox20.Text = "" And GlobalVar.newconfig = False Then
            ComboBox20.Text = "Sun"
        End If
        If ComboBox18.Text = "" And GlobalVar.newconfig = False Then
            ComboBox18.Text = "Oct"
        End If
        If ComboBox22.Text = "" And GlobalVar.newconfig = False Then
            ' This handler fills the fields up to the end week. The end day in ComboBox21 is left
            ' as it is here.
            ComboBox22.Text = "Last"
        End If
        ' An empty standard-time name takes the daylight name, so both names can end up identical.
        If ComboBox16.Text = "" And GlobalVar.newconfig = False Then
            ' This write raises ComboBox16's handler when the name is an item, and that handler
            ' also fills the end day with Sun.
            ComboBox16.Text = ComboBox46.Text
        End If
        ' The daylight name is recorded last, after the standard-time name may have been copied
        ' from it.
        DaylightName = ComboBox46.Text
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combobox2.SelectedIndexChanged
        ' These handlers only set ethernetenable to True. Emptying the speed or MTU box leaves it
        ' True.
        ethernetenable = True
        ' The speed is stored as the text of the picked item.
        ethernetspeed = ComboBox2.Text
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        ethernetenable = True
        ' MTU is kept as text, with no numeric or range check.
        MTUsize = TextBox51.Text
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        ' Stored as typed on every change.
        systemname = TextBox8.Text
    End Sub

    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Checkbox21.CheckedChanged
        ' This default ignores GlobalVar.newconfig and runs on both checking and unchecking.
        ' Nothing is recorded here.
        If TextBox11.Text = "" Then
            ' Setting the text raises TextBox11's TextChanged event, so the prompt text counts as
            ' an entered value wherever that event is handled.
            TextBox11.Text = "Enter Password"
        End If

    End Sub

    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        ' The timeout is kept as text, with no check that it is a number.
        TCPTimeout = TextBox50.Text
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        ' These handlers only set dhcpremap to True. The first edit to any DHCP override box also
        ' ticks CheckBox7 when newconfig is False.
        dhcpremap = True
        If CheckBox7.Checked = False And GlobalVar.newconfig = False Then
            ' Ticking the box raises its CheckedChanged event. Because the test reads Checked
            ' first, later keystrokes do not set it again.
            CheckBox7.Checked = True
        End If
        ' The override server is stored after the flag and checkbox are set.
        dhcpfileserver = TextBox41.Text
    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        dhcpremap = True
        If CheckBox7.Checked = False And GlobalVar.newconfig = False Then
            CheckBox7.Checked = True
        End If
        ' The override root path is stored as typed. The forbidden-character cleanup applies only
        ' to the main root path box.
        dhcprootpath = TextBox42.Text
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        dhcpremap = True
        If CheckBox7.Checked = False And GlobalVar.newconfig = False Then
            CheckBox7.Checked = True
        End If
        ' The override FTP user name is stored unchanged.
        dhcpftpuser = TextBox43.Text
    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        dhcpremap = True
        If CheckBox7.Checked = False And GlobalVar.newconfig = False Then
            CheckBox7.Checked = True
        End If
        ' The override FTP password is stored as the same plain text the box holds.
        dhcpftppassword = TextBox44.Text
    End Sub

    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        dhcpremap = True
        If CheckBox7.Checked = False And GlobalVar.newconfig = False Then
            CheckBox7.Checked = True
        End If
        ' The last DHCP override field follows the same flag, tick and store order as the four
        ' above.
        dhcprapportserver = TextBox45.Text
    End Sub

End Class
