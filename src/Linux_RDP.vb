' Fills or edits one rdp connection entry through a dialog and stores it in the shared
' globallrdpArray list. On load in edit mode, the controls are filled from the entry at
' linux_rdp_idx. OK copies every control back into a new rdp object and then appends it or
' replaces the entry in place. It also builds a checked list row of number, description and host
' in GlobalVar.item1. Load and the two buttons adjust linux_rdp_index so that editing leaves it
' unchanged and only a confirmed new entry raises it by one.
Imports System.Globalization
Imports System.Threading

Public Class Linux_RDP

    Public Sub New()

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(guilanguage)
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' In edit mode this cancels the decrement made in Load, so the counter ends where it
        ' started. In new mode it gives the next entry number.
        linux_rdp_index += 1
        lrdp = New rdp()
        lrdp.host = rdphost.Text
        lrdp.description = rdpdescription.Text
        lrdp.command = rdpcommand.Text
        lrdp.icon = rdpicon.Text
        lrdp.lxautoconnect = rdpautoconnect.Checked
        lrdp.reconnect = rdpreconnect.Text
        lrdp.colors = rdpcolors.Text
        lrdp.fullscreen = rdpfullscreen.Checked
        lrdp.username = rdpusername.Text
        lrdp.password = rdppassword.Text
        lrdp.domain = rdpdomain.Text
        lrdp.bandwidth = rdpbandwidth.Checked
        lrdp.resolution = rdpresolution.Text
        lrdp.directory = rdpdirectory.Text
        lrdp.drives = rdpdrives.Text
        lrdp.device = rdpdevice.Text
        lrdp.basedir = rdpbasedir.Text
        lrdp.lptport = rdplptport.Text
        lrdp.lptdevice = rdplptdevice.Text
        lrdp.comport = rdpcomport.Text
        lrdp.comdevice = rdpcomdevice.Text
        lrdp.protocol = rdpprotocol.Text
        lrdp.ping = rdpping.Checked
        lrdp.encryption = rdpencryption.Checked
        lrdp.sound = rdpsound.Checked
        lrdp.showmenu = rdpshowstart.Checked
        lrdp.showdesktop = rdpshowdesktop.Checked
        lrdp.startmenutitel = rdpstartmenutitel.Text
        lrdp.localcopy = rdplocalcopy.Checked


        ' A new entry is numbered by the counter, while an edited one keeps its position from
        ' linux_rdp_idx.
        If linux_rdp_edit = False Then
            Dim item1 As New ListViewItem(linux_rdp_index & ".")
            item1.Checked = True
            ' An empty description gets a default from the counter; for example, index 3 becomes 4
            ' on OK, giving row "4." and description "New4". Edited entries keep an empty
            ' description.
            If lrdp.description = "" Then
                lrdp.description = "New" & linux_rdp_index
            End If
            item1.SubItems.Add(lrdp.description)
            item1.SubItems.Add(lrdp.host)
            GlobalVar.item1 = item1
            globallrdpArray.Add(lrdp)
        Else
            ' linux_rdp_idx is zero-based while row labels start at 1, so idx 0 shows as "1.".
            Dim item1 As New ListViewItem(linux_rdp_idx + 1 & ".")
            item1.Checked = True
            item1.SubItems.Add(lrdp.description)
            item1.SubItems.Add(lrdp.host)
            GlobalVar.item1 = item1
            ' Replaces the stored object in place, so the list length and the order of the other
            ' entries stay the same.
            globallrdpArray.Item(linux_rdp_idx) = (lrdp)
        End If

        ' Clears edit mode so the next opening of the form defaults to adding a new entry.
        linux_rdp_edit = False

        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Tells the code that opened the form that nothing was saved.
        Cancled = True
        If linux_rdp_edit = True Then
            ' Balances the decrement in Load, because OK, which would otherwise restore the
            ' counter, is skipped.
            linux_rdp_index += 1
        End If
        Me.Close()
    End Sub

    Private Sub Linux_RDP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If linux_rdp_edit = True Then
            ' Paired with the increment in OK or Cancel, so an edit never changes the entry
            ' counter.
            linux_rdp_index -= 1
            Dim progent As rdp
            progent = globallrdpArray.Item(linux_rdp_idx)
            rdphost.Text = progent.host
            rdpdescription.Text = progent.description
            rdpcommand.Text = progent.command
            rdpicon.Text = progent.icon
            rdpautoconnect.Checked = progent.lxautoconnect
            rdpreconnect.Text = progent.reconnect
            rdpcolors.Text = progent.colors
            rdpfullscreen.Checked = progent.fullscreen
            rdpusername.Text = progent.username
            rdppassword.Text = progent.password
            rdpdomain.Text = progent.domain
            rdpbandwidth.Checked = progent.bandwidth
            rdpresolution.Text = progent.resolution
            rdpdirectory.Text = progent.directory
            rdpdrives.Text = progent.drives
            rdpdevice.Text = progent.device
            rdpbasedir.Text = progent.basedir
            rdplptport.Text = progent.lptport
            rdplptdevice.Text = progent.lptdevice
            rdpcomport.Text = progent.comport
            rdpcomdevice.Text = progent.comdevice
            rdpprotocol.Text = progent.protocol
            rdpping.Checked = progent.ping
            rdpencryption.Checked = progent.encryption
            rdpsound.Checked = progent.sound
            rdpshowstart.Checked = progent.showmenu
            rdpshowdesktop.Checked = progent.showdesktop
            rdpstartmenutitel.Text = progent.startmenutitel
            rdplocalcopy.Checked = progent.localcopy
        End If

    End Sub
End Class
