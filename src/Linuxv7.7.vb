' Handles the main form for editing a Linuxv7 configuration. Most event handlers copy a control's
' current text or value into a class field as soon as it changes, so the fields track the form
' while the user types or picks. Several handlers also fill an empty companion control with a
' default before storing their own value. The VNC, XDMCP, VDM and custom lists all work with their
' modal dialogs in the same way: the fields Cancled and item1 carry the result back, a per-list
' edit flag and index are set around an edit, and a removal deletes the same position from the
' ListView and from its global array. An update check fetches a version string over HTTP and
' compares it with the running assembly's version.
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class Linuxv7
    Inherits Form

    ''' <summary>
    ''' Runs the update check. It fetches the page text, treats a reply ending in OK as reachable,
    ''' parses the first three version parts and then shows either a latest-version message or the
    ''' Update dialog. Any other reply only gets the network message.
    ''' </summary>
    Private Sub webupdate()
        Dim ReadHTML As String

        Dim myPass As String = ""
        Dim webvers As String
        Dim bolLog As Boolean = False
        ' ReadHTMFile sends myPass as the request body, which is empty here. The reply text, or an
        ' error message in its place, comes back as one string.
        ReadHTML = ReadHTMFile(myPass)

        If ReadHTML.EndsWith("OK") Then         'check if network connection is available

            ' The version parts may be separated by pipes or by dots. With pipes, a reply such as
            ' 7|7|2|OK gives vals the entries 7, 7, 2 and OK, and only the first three are used.
            ' vals is a class field, so its contents remain after this method returns.
            If ReadHTML.Contains("|") Then
                vals = ReadHTML.Split("|".ToCharArray())
            Else
                vals = ReadHTML.Split(".".ToCharArray())
            End If
            ' webvers always joins the parts with dots for display, whichever separator the page
            ' used. CInt below throws if one of the first three parts is not numeric, and nothing
            ' in this method catches it.
            webvers = vals(0) & "." & vals(1) & "." & vals(2)
            Dim inibuildnb As System.Version = My.Application.Info.Version
            ' Only the first three parts are compared, part by part, so 1|2|3 gives 1.2.3.
            Dim webbuildnb As New System.Version(CInt(vals(0)), CInt(vals(1)), CInt(vals(2)))

            If inibuildnb >= webbuildnb Then
                MessageBox.Show("You already have the latest version")
            Else
                ' The dialog only shows the text. The If on its result has no body, so either
                ' button just closes it.
                Dim varupdate As New Update("Please update. Latest version is " & webvers)

                Dim res As DialogResult = varupdate.ShowDialog()

                If (res = DialogResult.OK) Then
                End If
            End If
        Else
            MessageBox.Show("No network connection or website unavailable")
        End If
    End Sub

    ''' <summary>
    ''' Makes a synchronous GET through the MSXML2 COM object and returns the response body as text.
    ''' The False passed to open makes send block until the reply arrives. Any exception is caught
    ''' and turned into a message string with the exception details, so callers get no exception and
    ''' must judge success from the content, as webupdate does with its OK suffix.
    ''' </summary>
    Function ReadHTMFile(ByVal myPass As String) As String
        Dim myReturn As String = ""

        Try
            Dim objHTTP As New MSXML2.XMLHTTP
            Dim strURL As String
            strURL = "http://www.updates.example/version.html"
            objHTTP.open("GET", strURL, False)
            ' The form-encoded content type and the myPass body are sent with the GET as given.
            ' Here myPass is always the empty string from webupdate.
            objHTTP.setRequestHeader("Content-Type", "application/x-www-form-urlencoded; charset=utf-8 ")
            objHTTP.send(myPass)
            myReturn = objHTTP.responseText

            objHTTP = Nothing

        Catch ex As Exception
            ' The error text replaces the page content, and webupdate tests it like any other
            ' reply.
            myReturn = "Unexpected Condition! Please try again." & vbCrLf & ex.ToString
        End Try

        Return myReturn
    End Function

    ''' <summary>
    ''' Shows the feedback form modally. The result is not acted on and the form reference is
    ''' dropped afterwards.
    ''' </summary>
    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click
        Dim FeedbackForm As New Feedback

        Dim res As DialogResult = FeedbackForm.ShowDialog()

        If (res = DialogResult.OK) Then
        End If

        FeedbackForm = Nothing
    End Sub

    ''' <summary>
    ''' Like the plain handlers that follow, this stores the control's current text in a field on
    ''' every change, including each keystroke and a cleared, empty box.
    ''' </summary>
    Private Sub TextBox10_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox10.TextChanged
        icadomainlist = TextBox10.Text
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

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        changeadmin = TextBox6.Text
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        changeguest = TextBox12.Text
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        changeroot = TextBox26.Text
    End Sub

    Private Sub TextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged
        changethinuser = TextBox30.Text
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' NumericUpDown values are Decimal and are assigned to the field at each step of the
        ' spinner.
        audiovolume = NumericUpDown2.Value
    End Sub

    Private Sub TextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged
        banner = TextBox33.Text
    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged
        importcert = TextBox34.Text
    End Sub

    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        micvol = NumericUpDown4.Value
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        wdmsecureport = TextBox9.Text
    End Sub

    ''' <summary>
    ''' screensaver holds the timeout. The handlers below raise NumericUpDown5 from 0 to 1, and that
    ''' assignment raises this handler again, so the field follows without separate code.
    ''' </summary>
    Private Sub NumericUpDown5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown5.ValueChanged
        screensaver = NumericUpDown5.Value

    End Sub
    ''' <summary>
    ''' Any change to this checkbox, checked or unchecked, lifts a screensaver value of 0 to 1.
    ''' Values above 0 are left as they are.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox20.CheckedChanged
        If NumericUpDown5.Value = 0 Then
            NumericUpDown5.Value = 1
        End If
    End Sub
    Private Sub CheckBox21_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox21.CheckedChanged
        If NumericUpDown5.Value = 0 Then
            NumericUpDown5.Value = 1
        End If
    End Sub
    ''' <summary>
    ''' Same rule as CheckBox20 and CheckBox21: a zero screensaver timeout is bumped to 1 on any
    ''' change.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If NumericUpDown5.Value = 0 Then
            NumericUpDown5.Value = 1
        End If
    End Sub

    ''' <summary>
    ''' Setting a screensaver type first makes sure the timeout is not 0, then stores the typed text
    ''' in scrsv_type.
    ''' </summary>
    Private Sub TextBox40_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox40.TextChanged
        If NumericUpDown5.Value = 0 Then
            NumericUpDown5.Value = 1
        End If
        scrsv_type = TextBox40.Text
    End Sub
    ''' <summary>
    ''' The cycle value follows the same order: the timeout is lifted from 0 to 1 first, then
    ''' scrsv_cycle is stored.
    ''' </summary>
    Private Sub NumericUpDown6_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown6.ValueChanged
        If NumericUpDown5.Value = 0 Then
            NumericUpDown5.Value = 1
        End If
        scrsv_cycle = NumericUpDown6.Value
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        tcxlic = TextBox41.Text
    End Sub

    Private Sub ComboBox46_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox46.SelectedIndexChanged
        updatemode = ComboBox46.Text
    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        include = TextBox42.Text
    End Sub

    Private Sub TextBox68_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox68.TextChanged
        username_ini_pw = TextBox68.Text
    End Sub

    ''' <summary>
    ''' Shows the password currently typed in TextBox68 in a message box worded for guilanguage. For
    ''' any guilanguage other than en-US or de, the Select Case matches nothing and no message
    ''' appears.
    ''' </summary>
    Private Sub Label285_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label285.Click
        Select Case guilanguage
            Case "en-US"
                MessageBox.Show("The password is: " & TextBox68.Text)
            Case "de"
                MessageBox.Show("Das Kennwort lautet: " & TextBox68.Text)
        End Select
    End Sub

    Private Sub AddVNC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddVNC.Click
        Linux7_VNC_Dialog()
    End Sub

    ''' <summary>
    ''' Opens the VNC dialog modally. After it closes, item1 is appended to ListView7 unless Cancled
    ''' is True. The decision rests on Cancled, not on the dialog result. Cancled is reset to False
    ''' at the end, so the next add or edit starts from False.
    ''' </summary>
    Private Sub Linux7_VNC_Dialog()
        Dim VNCForm As New Linuxv7_VNC

        Dim res As DialogResult = VNCForm.ShowDialog()

        If (res = DialogResult.OK) Then
        End If

        If Cancled = False Then
            ' the items have to be added as array to the listview so easy. Don´t ask why. I´ve cracked my head to figure that out
            ListView7.Items.AddRange(New ListViewItem() {item1})
        End If
        VNCForm = Nothing
        Cancled = False
    End Sub

    ''' <summary>
    ''' Edits only the first selected row; with no selection nothing happens. linux_vnc_edit and
    ''' linux_vnc_idx are set before ShowDialog, so they hold while the dialog runs, and the flag is
    ''' cleared after it closes so that a later add is not taken for an edit.
    ''' </summary>
    Private Sub Edit_Linux_VNC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Edit_Linux_VNC.Click
        If ListView7.SelectedIndices.Count > 0 Then
            linux_vnc_edit = True
            linux_vnc_idx = ListView7.SelectedIndices(0)

            Dim VNCForm As New Linuxv7_VNC

            Dim res As DialogResult = VNCForm.ShowDialog()

            If (res = DialogResult.OK) Then
            End If

            If Cancled = False Then
                ' The old row is replaced by item1 at the same place, so row and array entry stay
                ' in step.
                Me.ListView7.Items.RemoveAt(linux_vnc_idx)
                ListView7.Items.Insert(linux_vnc_idx, item1)
            End If
            VNCForm = Nothing
            ' Cancled and the edit flag are reset whether or not the edit was cancelled.
            Cancled = False
            linux_vnc_edit = False
        End If
    End Sub

    ''' <summary>
    ''' Removes the first selected row from ListView7 and the entry at the same position from
    ''' globalv7vncArray, then lowers linux_vnc_index by one. The index only matches if both lists
    ''' hold their entries in the same order. For example, with three rows and row 1 selected, both
    ''' lose their second entry and the counter drops by one.
    ''' </summary>
    Private Sub RemoveVNC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveVNC.Click
        If ListView7.SelectedIndices.Count > 0 Then
            Dim myidx As Integer
            myidx = ListView7.SelectedIndices(0)

            Me.ListView7.Items.RemoveAt(myidx)
            globalv7vncArray.RemoveAt(myidx)
            linux_vnc_index -= 1
        End If
    End Sub

    Private Sub AddXDMCP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddXDMCP.Click
        Linuxv7_XDMCP_Dialog()
    End Sub

    ''' <summary>
    ''' Follows the same add pattern as the VNC dialog, with ListView6 and the Linuxv7_XDMCP form.
    ''' Cancled decides whether item1 is appended and is reset to False afterwards.
    ''' </summary>
    Private Sub Linuxv7_XDMCP_Dialog()
        Dim XDMCPForm As New Linuxv7_XDMCP

        Dim res As DialogResult = XDMCPForm.ShowDialog()

        If (res = DialogResult.OK) Then
        End If

        If Cancled = False Then
            ' the items have to be added as array to the listview so easy. Don´t ask why. I´ve cracked my head to figure that out
            ListView6.Items.AddRange(New ListViewItem() {item1})
        End If
        XDMCPForm = Nothing
        Cancled = False
    End Sub

    ''' <summary>
    ''' Same edit pattern as VNC: linux_xdmcp_edit and linux_xdmcp_idx surround the modal dialog,
    ''' and only the first selected row is edited.
    ''' </summary>
    Private Sub Edit_Linux_XDMCP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Edit_Linux_XDMCP.Click
        If ListView6.SelectedIndices.Count > 0 Then
            linux_xdmcp_edit = True
            linux_xdmcp_idx = ListView6.SelectedIndices(0)

            Dim XDMCPForm As New Linuxv7_XDMCP

            Dim res As DialogResult = XDMCPForm.ShowDialog()

            If (res = DialogResult.OK) Then
            End If

            If Cancled = False Then
                ' As with VNC, the edited entry stays at its place.
                Me.ListView6.Items.RemoveAt(linux_xdmcp_idx)
                ListView6.Items.Insert(linux_xdmcp_idx, item1)
            End If
            XDMCPForm = Nothing
            Cancled = False
            linux_xdmcp_edit = False
        End If
    End Sub

    ''' <summary>
    ''' Removes the same position from ListView6 and globalv7xdmcpArray and lowers linux_xdmcp_index
    ''' by one, keeping the two lists in step.
    ''' </summary>
    Private Sub RemoveXDMCP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveXDMCP.Click
        If ListView6.SelectedIndices.Count > 0 Then
            Dim myidx As Integer
            myidx = ListView6.SelectedIndices(0)

            Me.ListView6.Items.RemoveAt(myidx)
            globalv7xdmcpArray.RemoveAt(myidx)
            linux_xdmcp_index -= 1
        End If
    End Sub

    Private Sub AddVDM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddVDM.Click
        Linuxv7_VDM_Dialog()
    End Sub

    ''' <summary>
    ''' Add pattern for VDM entries. item1 goes to ListView8 when the dialog leaves Cancled False.
    ''' </summary>
    Private Sub Linuxv7_VDM_Dialog()
        Dim VDMForm As New Linuxv7_VDM

        Dim res As DialogResult = VDMForm.ShowDialog()

        If (res = DialogResult.OK) Then
        End If

        If Cancled = False Then
            ' the items have to be added as array to the listview so easy. Don´t ask why. I´ve cracked my head to figure that out
            ListView8.Items.AddRange(New ListViewItem() {item1})
        End If
        VDMForm = Nothing
        Cancled = False
    End Sub

    ''' <summary>
    ''' Edit pattern for VDM. The selected row is replaced in place by item1 unless Cancled is True,
    ''' and linux_vdm_edit is cleared afterwards.
    ''' </summary>
    Private Sub EditVDM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EditVDM.Click
        If ListView8.SelectedIndices.Count > 0 Then

            linux_vdm_edit = True
            linux_vdm_idx = ListView8.SelectedIndices(0)

            Dim VDMForm As New Linuxv7_VDM

            Dim res As DialogResult = VDMForm.ShowDialog()

            If (res = DialogResult.OK) Then
            End If

            If Cancled = False Then
                Me.ListView8.Items.RemoveAt(linux_vdm_idx)
                ListView8.Items.Insert(linux_vdm_idx, item1)
            End If
            VDMForm = Nothing
            Cancled = False
            linux_vdm_edit = False
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected VDM row and the entry at the same index in globalv7vdmArray, then
    ''' lowers linux_vdm_index by one.
    ''' </summary>
    Private Sub RemoveVDM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveVDM.Click
        If ListView8.SelectedIndices.Count > 0 Then
            Dim myidx As Integer
            myidx = Me.ListView8.SelectedIndices(0)

            Me.ListView8.Items.RemoveAt(myidx)
            globalv7vdmArray.RemoveAt(myidx)
            linux_vdm_index -= 1
        End If
    End Sub

    Private Sub AddCustom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddCustom.Click
        Linuxv7_Custom_Dialog()
    End Sub

    ''' <summary>
    ''' Edit pattern for custom entries, using ListView9, linux_custom_edit and linux_custom_idx
    ''' around the Linuxv7_Custom dialog.
    ''' </summary>
    Private Sub EditCustom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EditCustom.Click
        If ListView9.SelectedIndices.Count > 0 Then
            linux_custom_edit = True
            linux_custom_idx = ListView9.SelectedIndices(0)

            Dim CustomForm As New Linuxv7_Custom

            Dim res As DialogResult = CustomForm.ShowDialog()

            If (res = DialogResult.OK) Then
            End If

            If Cancled = False Then
                Me.ListView9.Items.RemoveAt(linux_custom_idx)
                ListView9.Items.Insert(linux_custom_idx, item1)
            End If
            CustomForm = Nothing
            Cancled = False
            linux_custom_edit = False
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected custom row and its globalv7customArray entry at the same index, then
    ''' lowers linux_custom_index by one.
    ''' </summary>
    Private Sub RemoveCustom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RemoveCustom.Click
        If ListView9.SelectedIndices.Count > 0 Then
            Dim myidx As Integer
            myidx = ListView9.SelectedIndices(0)

            Me.ListView9.Items.RemoveAt(myidx)
            globalv7customArray.RemoveAt(myidx)
            linux_custom_index -= 1
        End If
    End Sub

    ''' <summary>
    ''' Add pattern for custom entries: after the modal dialog, item1 is appended to ListView9
    ''' unless Cancled is True, and Cancled is then reset.
    ''' </summary>
    Private Sub Linuxv7_Custom_Dialog()
        Dim CustomForm As New Linuxv7_Custom

        Dim res As DialogResult = CustomForm.ShowDialog()

        If (res = DialogResult.OK) Then
        End If

        If Cancled = False Then
            ' the items have to be added as array to the listview so easy. Don´t ask why. I´ve cracked my head to figure that out
            ListView9.Items.AddRange(New ListViewItem() {item1})
        End If
        CustomForm = Nothing
        Cancled = False
    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        CursorHideDelay = NumericUpDown3.Value
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        terminalname = TextBox20.Text
    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox25.TextChanged
        deskcolor = TextBox25.Text
    End Sub

    ''' <summary>
    ''' Lets the user pick a colour and writes it to TextBox25 as six hex digits, RRGGBB. Setting
    ''' TextBox25.Text raises its TextChanged handler, which stores the value in deskcolor. For
    ''' example, R=255, G=128, B=0 gives FF8000. If the dialog is cancelled, nothing changes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            Dim clr As Drawing.Color = ColorDialog1.Color
            Dim s As String = String.Format("{0}{1}{2}", Hex2(clr.R), Hex2(clr.G), Hex2(clr.B))
            TextBox25.Text = s
        End If
    End Sub
    ''' <summary>
    ''' Same colour picking for the second desktop colour. Writing TextBox43 raises its handler,
    ''' which stores deskcolor2 and may default the shading box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            Dim clr As Drawing.Color = ColorDialog1.Color
            Dim s As String = String.Format("{0}{1}{2}", Hex2(clr.R), Hex2(clr.G), Hex2(clr.B))
            TextBox43.Text = s
        End If
    End Sub

    ''' <summary>
    ''' An empty shading box is set to solid before deskcolor2 is stored. A shading value that is
    ''' already chosen is kept.
    ''' </summary>
    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        If ComboBox1.Text = "" Then
            ComboBox1.Text = "solid"
        End If
        deskcolor2 = TextBox43.Text
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        shading = ComboBox1.Text
    End Sub
    ''' <summary>
    ''' Formats a byte as exactly two uppercase hex digits. When the high nibble (n And &amp;HF0) is
    ''' nonzero, Hex already gives two digits, so 171 gives AB. Otherwise a zero is put in front, so
    ''' 10 gives 0A and 0 gives 00.
    ''' </summary>
    Function Hex2(ByVal n As Byte) As String
        If (n And &HF0) Then
            Hex2 = Hex(n)
            Exit Function
        End If

        Hex2 = "0" & Hex(n)
    End Function

    ''' <summary>
    ''' Before storing the opacity, an empty wallpaper placement box is set to Center and an empty
    ''' image box to bitmap.xpm. Values that are already filled in stay.
    ''' </summary>
    Private Sub NumericUpDown7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown7.ValueChanged
        If ComboBox32.Text = "" Then
            ComboBox32.Text = "Center"
        End If
        If TextBox35.Text = "" Then
            TextBox35.Text = "bitmap.xpm"
        End If
        DeskOpacity = NumericUpDown7.Value
    End Sub

    ''' <summary>
    ''' Only checking the box acts: an empty taskbar position becomes bottom. Unchecking leaves
    ''' ComboBox9 as it is.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox2.CheckedChanged

        If CheckBox2.Checked = True Then
            If ComboBox9.Text = "" Then
                ComboBox9.Text = "bottom"
            End If
        End If
    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox9.SelectedIndexChanged
        desktaskbar = ComboBox9.Text
    End Sub

    Private Sub ComboBox56_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox56.SelectedIndexChanged
        orientmon1 = ComboBox56.Text
    End Sub
    ''' <summary>
    ''' Unless newconfig is True, picking the first monitor's resolution fills an empty orientation
    ''' box, ComboBox56, with rotate-normal before storing resolution.
    ''' </summary>
    Private Sub ComboBox24_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox24.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox56.Text = "" Then
                ComboBox56.Text = "rotate-normal"
            End If
        End If
        resolution = ComboBox24.Text
    End Sub
    ''' <summary>
    ''' One step up the same chain: a change to orientmon2 fills an empty first-monitor resolution
    ''' with DDC. Together these handlers form the chain mon_position, resolutionmon2, orientmon2,
    ''' resolution, orientmon1, where each choice fills the next box only if it is empty and
    ''' newconfig is False.
    ''' </summary>
    Private Sub ComboBox58_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox58.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox24.Text = "" Then
                ComboBox24.Text = "DDC"
            End If
        End If
        orientmon2 = ComboBox58.Text
    End Sub

    ''' <summary>
    ''' The second monitor's resolution fills an empty second-monitor orientation with
    ''' rotate-normal, unless newconfig is True.
    ''' </summary>
    Private Sub ComboBox59_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox59.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox58.Text = "" Then
                ComboBox58.Text = "rotate-normal"
            End If
        End If
        resolutionmon2 = ComboBox59.Text
    End Sub
    ''' <summary>
    ''' The monitor position is the top of the chain. It fills an empty second-monitor resolution
    ''' with DDC, unless newconfig is True.
    ''' </summary>
    Private Sub ComboBox57_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox57.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox59.Text = "" Then
                ComboBox59.Text = "DDC"
            End If
        End If
        mon_position = ComboBox57.Text
    End Sub

    ''' <summary>
    ''' settings_path is read only after the Settings dialog has closed, so a path chosen there
    ''' becomes the start folder of OpenFileDialog1.
    ''' </summary>
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SettingsToolStripMenuItem.Click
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

    Private Sub TextBox44_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox44.TextChanged
        AddAddon = TextBox44.Text
    End Sub

    Private Sub TextBox45_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox45.TextChanged
        RemAddon = TextBox45.Text
    End Sub

    Private Sub ComboBox60_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox60.SelectedIndexChanged
        PwrAction = ComboBox60.Text
    End Sub

    ''' <summary>
    ''' Any edit to the download URL, even clearing it, sets ffglobal to True. Nothing in this form
    ''' sets it back.
    ''' </summary>
    Private Sub TextBox39_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox39.TextChanged
        ffDownloadURL = TextBox39.Text
        ffglobal = True
    End Sub

    ''' <summary>
    ''' Each hotkey box sets hotkeyenable to True when its selection changes. None of these handlers
    ''' clears it, so it stays True once any hotkey has been chosen. The boxes come in pairs,
    ''' hotkeyN and hotkeyNa, for N from 1 to 15.
    ''' </summary>
    Private Sub ComboBox91_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox91.SelectedIndexChanged
        hotkeyenable = True
        hotkey1 = ComboBox91.Text
    End Sub

    Private Sub ComboBox90_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox90.SelectedIndexChanged
        hotkeyenable = True
        hotkey1a = ComboBox90.Text
    End Sub
    Private Sub ComboBox89_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox89.SelectedIndexChanged
        hotkeyenable = True
        hotkey2 = ComboBox89.Text
    End Sub
    Private Sub ComboBox88_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox88.SelectedIndexChanged
        hotkeyenable = True
        hotkey2a = ComboBox88.Text
    End Sub

    Private Sub ComboBox87_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox87.SelectedIndexChanged
        hotkeyenable = True
        hotkey3 = ComboBox87.Text
    End Sub

    Private Sub ComboBox86_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox86.SelectedIndexChanged
        hotkeyenable = True
        hotkey3a = ComboBox86.Text
    End Sub
    Private Sub ComboBox85_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox85.SelectedIndexChanged
        hotkeyenable = True
        hotkey4 = ComboBox85.Text
    End Sub
    Private Sub ComboBox84_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox84.SelectedIndexChanged
        hotkeyenable = True
        hotkey4a = ComboBox84.Text
    End Sub

    Private Sub ComboBox83_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox83.SelectedIndexChanged
        hotkeyenable = True
        hotkey5 = ComboBox83.Text
    End Sub

    Private Sub ComboBox82_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox82.SelectedIndexChanged
        hotkeyenable = True
        hotkey5a = ComboBox82.Text
    End Sub
    Private Sub ComboBox81_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox81.SelectedIndexChanged
        hotkeyenable = True
        hotkey6 = ComboBox81.Text
    End Sub
    Private Sub ComboBox80_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox80.SelectedIndexChanged
        hotkeyenable = True
        hotkey6a = ComboBox80.Text
    End Sub

    Private Sub ComboBox78_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox78.SelectedIndexChanged
        hotkeyenable = True
        hotkey7 = ComboBox78.Text
    End Sub

    Private Sub ComboBox77_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox77.SelectedIndexChanged
        hotkeyenable = True
        hotkey7a = ComboBox77.Text
    End Sub
    Private Sub ComboBox76_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox76.SelectedIndexChanged
        hotkeyenable = True
        hotkey8 = ComboBox76.Text
    End Sub
    Private Sub ComboBox75_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox75.SelectedIndexChanged
        hotkeyenable = True
        hotkey8a = ComboBox75.Text
    End Sub
    Private Sub ComboBox74_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox74.SelectedIndexChanged
        hotkeyenable = True
        hotkey9 = ComboBox74.Text
    End Sub
    Private Sub ComboBox73_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox73.SelectedIndexChanged
        hotkeyenable = True
        hotkey9a = ComboBox73.Text
    End Sub
    Private Sub ComboBox72_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox72.SelectedIndexChanged
        hotkeyenable = True
        hotkey10 = ComboBox72.Text
    End Sub
    Private Sub ComboBox71_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox71.SelectedIndexChanged
        hotkeyenable = True
        hotkey10a = ComboBox71.Text
    End Sub
    Private Sub ComboBox70_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox70.SelectedIndexChanged
        hotkeyenable = True
        hotkey11 = ComboBox70.Text
    End Sub
    Private Sub ComboBox69_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox69.SelectedIndexChanged
        hotkeyenable = True
        hotkey11a = ComboBox69.Text
    End Sub
    Private Sub ComboBox68_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox68.SelectedIndexChanged
        hotkeyenable = True
        hotkey12 = ComboBox68.Text
    End Sub
    Private Sub ComboBox67_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox67.SelectedIndexChanged
        hotkeyenable = True
        hotkey12a = ComboBox67.Text
    End Sub
    Private Sub ComboBox66_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox66.SelectedIndexChanged
        hotkeyenable = True
        hotkey13 = ComboBox66.Text
    End Sub
    Private Sub ComboBox65_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox65.SelectedIndexChanged
        hotkeyenable = True
        hotkey13a = ComboBox65.Text
    End Sub
    Private Sub ComboBox64_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox64.SelectedIndexChanged
        hotkeyenable = True
        hotkey14 = ComboBox64.Text
    End Sub
    Private Sub ComboBox63_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox63.SelectedIndexChanged
        hotkeyenable = True
        hotkey14a = ComboBox63.Text
    End Sub
    Private Sub ComboBox62_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox62.SelectedIndexChanged
        hotkeyenable = True
        hotkey15 = ComboBox62.Text
    End Sub
    Private Sub ComboBox61_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox61.SelectedIndexChanged
        hotkeyenable = True
        hotkey15a = ComboBox61.Text
    End Sub

    Private Sub TextBox317_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox317.TextChanged
        icaproxy = TextBox317.Text
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        icaproxytype = ComboBox3.Text
    End Sub

    ''' <summary>
    ''' Stores the selected text of the key password box as shown, with no further check.
    ''' </summary>
    Private Sub ComboBox92_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox92.SelectedIndexChanged
        icakeypass = ComboBox92.Text
    End Sub

    Private Sub TextBox46_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox46.TextChanged
        vdaport = TextBox46.Text
    End Sub

    Private Sub TextBox47_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox47.TextChanged
        tpclass = TextBox47.Text
    End Sub

    ''' <summary>
    ''' The countdown is stored as the raw text, so an empty or non-numeric entry reaches
    ''' Autologin_Countdown unchanged.
    ''' </summary>
    Private Sub TextBox48_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox48.TextChanged
        Autologin_Countdown = TextBox48.Text
    End Sub

    Private Sub ComboBox93_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox93.SelectedIndexChanged
        INIsource = ComboBox93.Text
    End Sub

    Private Sub ComboBox94_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox94.SelectedIndexChanged
        mapicastorage = ComboBox94.Text
    End Sub

    ''' <summary>
    ''' Pitch and duration are also taken as raw text, and no range or number check happens in
    ''' either handler.
    ''' </summary>
    Private Sub TextBox50_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox50.TextChanged
        beeppitch = TextBox50.Text
    End Sub

    Private Sub TextBox49_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox49.TextChanged
        beepduration = TextBox49.Text
    End Sub

    Private Sub TextBox58_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox58.TextChanged
        bios_cmos_image = TextBox58.Text
    End Sub
End Class
