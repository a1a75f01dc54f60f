' Edits one XDMCP connection entry, either a new one or an existing entry in globalv7xdmcpArray.
' The form shares its state with the caller through globals: linux_xdmcp_edit picks the mode,
' linux_xdmcp_idx picks the entry, linux_xdmcp_index counts entries, and item1 carries back the
' list row. In edit mode, Load fills the controls and lowers the counter. Save or Cancel then
' raises it again.
Imports System.Globalization
Imports System.Threading
Public Class Linuxv7_XDMCP

    Sub New()
        ' The UI culture is set before InitializeComponent so the controls load their localized
        ' resources for guilanguage.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(guilanguage)
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' This increment undoes the one from Load when editing, so an edit leaves the counter
        ' unchanged, while adding an entry raises it by one.
        linux_xdmcp_index += 1

        lxdmcp = New xdmcp
        lxdmcp.description = xdmcpdescription.Text
        lxdmcp.host = xdmcphost.Text
        lxdmcp.mode = xdmcpmode.Text
        lxdmcp.resolution = xdmcpresolution.Text
        lxdmcp.fullscreen = xdmcpfullscreen.Checked
        lxdmcp.program = xdmcpprogram.Text
        lxdmcp.icon = xdmcpicon.Text
        lxdmcp.autoconnect = xdmcpautoconnect.Checked
        lxdmcp.reconnect = xdmcpreconnect.Text
        lxdmcp.ping = xdmcpping.Checked
        lxdmcp.colors = xdmcpcolors.Text
        lxdmcp.showmenu = xdmcpshowstart.Checked
        lxdmcp.showdesktop = xdmcpshowdesktop.Checked
        lxdmcp.startmenutitel = xdmcpstartmenutitel.Text
        lxdmcp.localcopy = xdmcplocalcopy.Checked
        If linux_xdmcp_edit = False Then

            Dim newfile As New ListViewItem(linux_xdmcp_index & ".")
            newfile.Checked = True
            ' Example: with the counter at 3, saving with an empty description gives row "4." and
            ' description "New4".
            If lxdmcp.description = "" Then
                lxdmcp.description = "New" & linux_xdmcp_index
            End If
            newfile.SubItems.Add(lxdmcp.description)
            newfile.SubItems.Add(lxdmcp.host)
            item1 = newfile
            globalv7xdmcpArray.Add(lxdmcp)
        Else
            ' The row label is the 1-based position, so editing idx 2 shows "3.". Replacing the
            ' entry in place keeps every other entry at its position.
            Dim newfile As New ListViewItem(linux_xdmcp_idx + 1 & ".")
            newfile.Checked = True
            newfile.SubItems.Add(lxdmcp.description)
            newfile.SubItems.Add(lxdmcp.host)
            item1 = newfile
            globalv7xdmcpArray.Item(linux_xdmcp_idx) = lxdmcp
        End If
        ' Only Save clears the flag; Cancel leaves it set.
        linux_xdmcp_edit = False
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' item1 is not assigned on this path.
        Cancled = True
        If linux_xdmcp_edit Then
            ' Undoes Load's decrement so a cancelled edit leaves the counter where it was.
            linux_xdmcp_index += 1
        End If
        Me.Close()
    End Sub

    Private Sub Linux_XDMCP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If linux_xdmcp_edit Then
            ' Balanced by the increment in Save or Cancel.
            linux_xdmcp_index -= 1
            Dim tmp As xdmcp = CType(globalv7xdmcpArray.Item(linux_xdmcp_idx), xdmcp)
            xdmcpdescription.Text = tmp.description
            xdmcphost.Text = tmp.host
            xdmcpmode.Text = tmp.mode
            xdmcpresolution.Text = tmp.resolution
            xdmcpfullscreen.Checked = tmp.fullscreen
            xdmcpprogram.Text = tmp.program
            xdmcpicon.Text = tmp.icon
            xdmcpautoconnect.Checked = tmp.autoconnect
            xdmcpreconnect.Text = tmp.reconnect
            xdmcpping.Checked = tmp.ping
            xdmcpcolors.Text = tmp.colors
            xdmcpshowstart.Checked = tmp.showmenu
            xdmcpshowdesktop.Checked = tmp.showdesktop
            xdmcpstartmenutitel.Text = tmp.startmenutitel
            xdmcplocalcopy.Checked = tmp.localcopy
        End If
    End Sub
End Class
