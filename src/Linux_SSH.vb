''' <summary>
''' Adds or edits one SSH session: the fields of GlobalVar.ssh that the reader fills for a
''' "connect=ssh" block. Saves into globallsshArray and passes the list row to the caller
''' through item1, as Linux_VNC and Linux_TEC do for theirs.
''' </summary>
Public Class Linux_SSH
    Public Sub New()
        ' The UI culture must be set before InitializeComponent, because that is when the
        ' localized resources are loaded.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(GlobalVar.guilanguage)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Raised on every save. In edit mode this offsets the decrement in Load, so editing leaves
        ' the count unchanged.
        GlobalVar.linux_ssh_index += 1
        Dim listitem As ListViewItem

        GlobalVar.lssh = New GlobalVar.ssh
        GlobalVar.lssh.description = sshdescription.Text
        GlobalVar.lssh.host = sshhost.Text
        GlobalVar.lssh.username = sshusername.Text
        GlobalVar.lssh.command = sshcommand.Text
        GlobalVar.lssh.type = sshtype.Text
        GlobalVar.lssh.filename = sshfilename.Text
        GlobalVar.lssh.icon = sshicon.Text
        GlobalVar.lssh.startmenutitel = sshstartmenutitel.Text
        GlobalVar.lssh.autoconnect = sshautoconnect.Checked
        GlobalVar.lssh.ping = sshping.Checked
        GlobalVar.lssh.showmenu = sshshowstart.Checked
        GlobalVar.lssh.showdesktop = sshshowdesktop.Checked
        GlobalVar.lssh.localcopy = sshlocalcopy.Checked

        If GlobalVar.linux_ssh_edit = False Then
            listitem = New ListViewItem(CType(GlobalVar.linux_ssh_index, String) + ".")
            listitem.Checked = True
            If GlobalVar.lssh.description = "" Then
                ' An empty description in add mode becomes "New" plus the counter, for example
                ' "New3".
                GlobalVar.lssh.description = "New" + CType(GlobalVar.linux_ssh_index, String)
            End If
            listitem.SubItems.Add(GlobalVar.lssh.description)
            listitem.SubItems.Add(GlobalVar.lssh.host)
            GlobalVar.item1 = listitem
            GlobalVar.globallsshArray.Add(GlobalVar.lssh)
        Else
            ' The index into the list is zero-based, so the shown row number adds one.
            listitem = New ListViewItem(CType(GlobalVar.linux_ssh_idx + 1, String) + ".")
            listitem.Checked = True
            listitem.SubItems.Add(GlobalVar.lssh.description)
            listitem.SubItems.Add(GlobalVar.lssh.host)
            GlobalVar.item1 = listitem
            GlobalVar.globallsshArray.Item(GlobalVar.linux_ssh_idx) = GlobalVar.lssh
        End If
        ' Cleared so the next time the dialog opens it adds a new entry.
        GlobalVar.linux_ssh_edit = False
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        GlobalVar.Cancled = True
        If GlobalVar.linux_ssh_edit = True Then
            GlobalVar.linux_ssh_index += 1
        End If

        Me.Close()
    End Sub

    Private Sub Linux_SSH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If GlobalVar.linux_ssh_edit = True Then
            ' Undone by the increment on save.
            GlobalVar.linux_ssh_index -= 1
            Dim edit1 As GlobalVar.ssh = GlobalVar.globallsshArray.Item(GlobalVar.linux_ssh_idx)
            sshdescription.Text = edit1.description
            sshhost.Text = edit1.host
            sshusername.Text = edit1.username
            sshcommand.Text = edit1.command
            sshtype.Text = edit1.type
            sshfilename.Text = edit1.filename
            sshicon.Text = edit1.icon
            sshstartmenutitel.Text = edit1.startmenutitel
            sshautoconnect.Checked = edit1.autoconnect
            sshping.Checked = edit1.ping
            sshshowstart.Checked = edit1.showmenu
            sshshowdesktop.Checked = edit1.showdesktop
            sshlocalcopy.Checked = edit1.localcopy
        End If
    End Sub
End Class
