''' <summary>
''' A dialog for entering or editing one XDMCP connection entry, with all state exchanged through
''' GlobalVar. When linux_xdmcp_edit is True, Load fills the controls from the entry at
''' linux_xdmcp_idx; otherwise the form opens blank. Saving builds a new xdmcp record, appends it to
''' or replaces it in globallxdmcpArray, and leaves a ListViewItem in GlobalVar.item1 for the
''' caller. Cancelling sets GlobalVar.Cancled.
''' </summary>
Public Class Linux_XDMCP

    Public Sub New()
        MyBase.New()
        ' The UI culture is set before InitializeComponent so the controls load their text in the
        ' configured language.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(GlobalVar.guilanguage)
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' In edit mode this undoes Load's decrement, so editing leaves the counter unchanged; in
        ' add mode it counts the new entry.
        GlobalVar.linux_xdmcp_index = GlobalVar.linux_xdmcp_index + 1
        GlobalVar.lxdmcp = New GlobalVar.xdmcp
        GlobalVar.lxdmcp.description = xdmcpdescription.Text
        GlobalVar.lxdmcp.host = xdmcphost.Text
        GlobalVar.lxdmcp.indirect = xdmcpindirect.Checked
        GlobalVar.lxdmcp.chooser = xdmcpchooser.Checked
        GlobalVar.lxdmcp.broadcast = xdmcpbroadcast.Checked
        GlobalVar.lxdmcp.resolution = xdmcpresolution.Text
        GlobalVar.lxdmcp.fullscreen = xdmcpfullscreen.Checked
        GlobalVar.lxdmcp.program = xdmcpprogram.Text
        GlobalVar.lxdmcp.icon = xdmcpicon.Text
        GlobalVar.lxdmcp.autoconnect = xdmcpautoconnect.Checked
        GlobalVar.lxdmcp.reconnect = xdmcpreconnect.Text
        GlobalVar.lxdmcp.ping = xdmcpping.Checked
        GlobalVar.lxdmcp.colors = xdmcpcolors.Text
        GlobalVar.lxdmcp.showmenu = xdmcpshowstart.Checked
        GlobalVar.lxdmcp.showdesktop = xdmcpshowdesktop.Checked
        GlobalVar.lxdmcp.startmenutitel = xdmcpstartmenutitel.Text
        GlobalVar.lxdmcp.localcopy = xdmcplocalcopy.Checked
        If GlobalVar.linux_xdmcp_edit = False Then
            ' The label is the updated counter, so with the counter at 3 a new entry is labelled
            ' "4.".
            Dim newItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(CStr(GlobalVar.linux_xdmcp_index) + ".")
            newItem1.Checked = True
            ' Only new entries get a default name, such as "New4" when the counter reaches 4.
            If GlobalVar.lxdmcp.description = "" Then
                GlobalVar.lxdmcp.description = "New" & CStr(GlobalVar.linux_xdmcp_index)
            End If
            newItem1.SubItems.Add(GlobalVar.lxdmcp.description)
            newItem1.SubItems.Add(GlobalVar.lxdmcp.host)
            ' GlobalVar.item1 is how the saved row reaches the caller.
            GlobalVar.item1 = newItem1
            GlobalVar.globallxdmcpArray.Add(GlobalVar.lxdmcp)
        Else
            ' linux_xdmcp_idx is zero-based, so editing index 1 gives the label "2.".
            Dim newItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(CStr(GlobalVar.linux_xdmcp_idx + 1) + ".")
            newItem1.Checked = True
            newItem1.SubItems.Add(GlobalVar.lxdmcp.description)
            newItem1.SubItems.Add(GlobalVar.lxdmcp.host)
            GlobalVar.item1 = newItem1
            ' The entry is replaced in place, so its position in the list is kept.
            GlobalVar.globallxdmcpArray(GlobalVar.linux_xdmcp_idx) = GlobalVar.lxdmcp
        End If
        GlobalVar.linux_xdmcp_edit = False
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancled is set only here, which lets the caller tell a cancel from a save.
        GlobalVar.Cancled = True
        If GlobalVar.linux_xdmcp_edit = True Then
            ' This restores the counter that Load lowered for the edit.
            GlobalVar.linux_xdmcp_index = GlobalVar.linux_xdmcp_index + 1
        End If
        Me.Close()
    End Sub

    Private Sub Linux_XDMCP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If GlobalVar.linux_xdmcp_edit = True Then
            ' This is offset by the increment in either button handler.
            GlobalVar.linux_xdmcp_index = GlobalVar.linux_xdmcp_index - 1
            Dim xdmcp As GlobalVar.xdmcp = CType(GlobalVar.globallxdmcpArray(GlobalVar.linux_xdmcp_idx), GlobalVar.xdmcp)
            xdmcpdescription.Text = xdmcp.description
            xdmcphost.Text = xdmcp.host
            xdmcpindirect.Checked = xdmcp.indirect
            xdmcpchooser.Checked = xdmcp.chooser
            xdmcpbroadcast.Checked = xdmcp.broadcast
            xdmcpresolution.Text = xdmcp.resolution
            xdmcpfullscreen.Checked = xdmcp.fullscreen
            xdmcpprogram.Text = xdmcp.program
            xdmcpicon.Text = xdmcp.icon
            xdmcpautoconnect.Checked = xdmcp.autoconnect
            xdmcpreconnect.Text = xdmcp.reconnect
            xdmcpping.Checked = xdmcp.ping
            xdmcpcolors.Text = xdmcp.colors
            xdmcpshowstart.Checked = xdmcp.showmenu
            xdmcpshowdesktop.Checked = xdmcp.showdesktop
            xdmcpstartmenutitel.Text = xdmcp.startmenutitel
            xdmcplocalcopy.Checked = xdmcp.localcopy
        End If
    End Sub
End Class
