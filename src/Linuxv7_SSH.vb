Public Class Linuxv7_SSH
    Sub New()
        ' The UI culture must be set before InitializeComponent, or the labels load in the default
        ' language.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(guilanguage)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' OK builds a new ssh entry from the fields: in add mode it is appended to globalv7sshArray,
    ''' in edit mode it replaces entry linux_ssh_idx. item1 carries the list row back to the
    ''' editor, as in the other session dialogs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim newItem As ListViewItem

        linux_ssh_index = linux_ssh_index + 1
        v7ssh = New ssh()

        v7ssh.description = sshdescription.Text
        v7ssh.host = sshhost.Text
        v7ssh.username = sshusername.Text
        v7ssh.sshdusername = sshdusername.Text
        v7ssh.command = sshcommand.Text
        v7ssh.type = sshtype.Text
        v7ssh.filename = sshfilename.Text
        v7ssh.icon = sshicon.Text
        v7ssh.reconnect = sshreconnect.Text
        v7ssh.startmenutitel = sshstartmenutitel.Text
        v7ssh.autoconnect = sshautoconnect.Checked
        v7ssh.ping = sshping.Checked
        v7ssh.showmenu = sshshowstart.Checked
        v7ssh.showdesktop = sshshowdesktop.Checked
        v7ssh.localcopy = sshlocalcopy.Checked

        If linux_ssh_edit = False Then
            newItem = New ListViewItem(linux_ssh_index & ".")
            newItem.Checked = True
            ' Only new entries get a default name, e.g. index 4 gives "New4".
            If v7ssh.description = "" Then
                v7ssh.description = "New" & linux_ssh_index
            End If
            newItem.SubItems.Add(v7ssh.description)
            newItem.SubItems.Add(v7ssh.host)
            item1 = newItem

            globalv7sshArray.Add(v7ssh)
        Else
            ' linux_ssh_idx is zero-based and the row number one-based, so idx 2 shows as "3.".
            newItem = New ListViewItem(linux_ssh_idx + 1 & ".")
            newItem.Checked = True
            newItem.SubItems.Add(v7ssh.description)
            newItem.SubItems.Add(v7ssh.host)
            item1 = newItem

            globalv7sshArray(linux_ssh_idx) = v7ssh
        End If
        linux_ssh_edit = False
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Cancled = True
        If linux_ssh_edit = True Then
            linux_ssh_index = linux_ssh_index + 1
        End If
        Me.Close()
    End Sub

    Private Sub Linuxv7_SSH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If linux_ssh_edit = True Then
            ' In edit mode the index is lowered here and raised again on OK, so editing leaves
            ' the count unchanged.
            linux_ssh_index = linux_ssh_index - 1
            Dim entry As ssh = CType(globalv7sshArray(linux_ssh_idx), ssh)

            sshdescription.Text = entry.description
            sshhost.Text = entry.host
            sshusername.Text = entry.username
            sshdusername.Text = entry.sshdusername
            sshcommand.Text = entry.command
            sshtype.Text = entry.type
            sshfilename.Text = entry.filename
            sshicon.Text = entry.icon
            sshreconnect.Text = entry.reconnect
            sshstartmenutitel.Text = entry.startmenutitel
            sshautoconnect.Checked = entry.autoconnect
            sshping.Checked = entry.ping
            sshshowstart.Checked = entry.showmenu
            sshshowdesktop.Checked = entry.showdesktop
            sshlocalcopy.Checked = entry.localcopy
        End If
    End Sub

End Class
