''' <summary>
''' Dialog that creates or edits one RDP connection entry, sharing its state with the rest of the
''' program through global variables. When linux_rdp_edit is set, Load copies entry linux_rdp_idx of
''' globalv7rdpArray into the controls. Button1 builds a new rdp from every control, then either
''' appends it or replaces that slot, and leaves a matching list row in item1. Both buttons close
''' the form. The counter linux_rdp_index comes out unchanged after an edit, whether saved or
''' cancelled, and goes up by one after a saved add.
''' </summary>
Public Class Linuxv7_RDP
    Sub New()
        ' The UI culture is set before InitializeComponent so that localized resources for
        ' guilanguage are used when the controls are built.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(guilanguage)
        InitializeComponent()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Raised on every save. In edit mode this undoes the decrement in Load: an index of 3
        ' drops to 2 on load and returns to 3 here.
        linux_rdp_index = linux_rdp_index + 1
        v7rdp = New rdp()
        v7rdp.host = rdphost.Text
        v7rdp.description = rdpdescription.Text
        v7rdp.command = rdpcommand.Text
        v7rdp.icon = rdpicon.Text
        v7rdp.lxautoconnect = rdpautoconnect.Checked
        v7rdp.reconnect = rdpreconnect.Text
        v7rdp.colors = rdpcolors.Text
        v7rdp.fullscreen = rdpfullscreen.Checked
        v7rdp.username = rdpusername.Text
        v7rdp.password = rdppassword.Text
        v7rdp.domain = rdpdomain.Text
        v7rdp.bandwidth = rdpbandwidth.Checked
        v7rdp.resolution = rdpresolution.Text
        v7rdp.directory = rdpdirectory.Text
        v7rdp.drives = rdpdrives.Text
        v7rdp.device = rdpdevice.Text
        v7rdp.basedir = rdpbasedir.Text
        v7rdp.lptport = rdplptport.Text
        v7rdp.lptdevice = rdplptdevice.Text
        v7rdp.comport = rdpcomport.Text
        v7rdp.comdevice = rdpcomdevice.Text
        v7rdp.protocol = rdpprotocol.Text
        v7rdp.ping = rdpping.Checked
        v7rdp.smartcard = rdpsmartcard.Checked
        v7rdp.encryption = rdpencryption.Checked
        v7rdp.audio = rdpaudio.Text
        v7rdp.showmenu = rdpshowstart.Checked
        v7rdp.showdesktop = rdpshowdesktop.Checked
        v7rdp.startmenutitel = rdpstartmenutitel.Text
        v7rdp.localcopy = rdplocalcopy.Checked
        If linux_rdp_edit = False Then
            Dim item As New ListViewItem(linux_rdp_index & ".")
            item.Checked = True
            ' Only new entries get a default name. With the index now 4, an empty description
            ' becomes "New4" and the row label is "4.".
            If v7rdp.description = "" Then
                v7rdp.description = "New" & linux_rdp_index
            End If
            item.SubItems.Add(v7rdp.description)
            item.SubItems.Add(v7rdp.host)
            ' The finished row is left in the shared item1 rather than added to any list here.
            item1 = item
            globalv7rdpArray.Add(v7rdp)
        Else
            ' The row label is the 1-based position of the edited slot, so idx 0 gives "1.". An
            ' empty description is kept empty in this branch.
            Dim item As New ListViewItem(linux_rdp_idx + 1 & ".")
            item.Checked = True

            item.SubItems.Add(v7rdp.description)
            item.SubItems.Add(v7rdp.host)
            item1 = item
            ' Replacing in place keeps the entry's position, so row numbering stays aligned with
            ' the array.
            globalv7rdpArray(linux_rdp_idx) = v7rdp
        End If
        ' Clears edit mode so the next opening of this form acts as an add unless the flag is set
        ' again.
        linux_rdp_edit = False
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Cancled = True
        If linux_rdp_edit = True Then
            ' Restores the counter lowered in Load. A cancelled add never changed it.
            linux_rdp_index = linux_rdp_index + 1
        End If
        Me.Close()
    End Sub
    Private Sub Linux_RDP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If linux_rdp_edit = True Then
            ' Pre-lowered so the unconditional increment on save or cancel leaves the count where
            ' it was.
            linux_rdp_index = linux_rdp_index - 1
            ' linux_rdp_idx must be a valid position in globalv7rdpArray. The stored element is
            ' cast back to rdp.
            Dim entry As rdp = CType(globalv7rdpArray(linux_rdp_idx), rdp)
            rdphost.Text = entry.host
            rdpdescription.Text = entry.description
            rdpcommand.Text = entry.command
            rdpicon.Text = entry.icon
            rdpautoconnect.Checked = entry.lxautoconnect
            rdpreconnect.Text = entry.reconnect
            rdpcolors.Text = entry.colors
            rdpfullscreen.Checked = entry.fullscreen
            rdpusername.Text = entry.username
            rdppassword.Text = entry.password
            rdpdomain.Text = entry.domain
            rdpbandwidth.Checked = entry.bandwidth
            rdpresolution.Text = entry.resolution
            rdpdirectory.Text = entry.directory
            rdpdrives.Text = entry.drives
            rdpdevice.Text = entry.device
            rdpbasedir.Text = entry.basedir
            rdplptport.Text = entry.lptport
            rdplptdevice.Text = entry.lptdevice
            rdpcomport.Text = entry.comport
            rdpcomdevice.Text = entry.comdevice
            rdpprotocol.Text = entry.protocol
            rdpping.Checked = entry.ping
            rdpsmartcard.Checked = entry.smartcard
            rdpencryption.Checked = entry.encryption
            rdpaudio.Text = entry.audio
            rdpshowstart.Checked = entry.showmenu
            rdpshowdesktop.Checked = entry.showdesktop
            rdpstartmenutitel.Text = entry.startmenutitel
            rdplocalcopy.Checked = entry.localcopy
        End If

    End Sub
End Class
