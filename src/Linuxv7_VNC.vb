''' <summary>
''' Form that fills a vnc record from its fields and either appends it to globalv7vncArray or
''' replaces the entry at linux_vnc_idx, depending on the shared linux_vnc_edit flag. It also builds
''' the matching list row in item1. Load, OK and Cancel keep linux_vnc_index balanced. In edit mode
''' Load lowers it and either button raises it back, while in add mode only OK raises it.
''' </summary>
Public Class Linuxv7_VNC
    Sub New()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(guilanguage)
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim newItem As ListViewItem

        ' In edit mode this undoes Load's decrement, so 3 stays 3. In add mode 3 becomes 4 and the
        ' new row is labelled "4.".
        linux_vnc_index = linux_vnc_index + 1
        lvnc = New vnc()

        lvnc.description = vncdescription.Text
        lvnc.host = vnchost.Text
        lvnc.colors = vnccolors.Text
        lvnc.autoconnect = vncautoconnect.Checked
        lvnc.display = vncdisplay.Text
        lvnc.password = vncpassword.Text
        lvnc.fullscreen = vncfullscreen.Checked
        lvnc.ping = vncping.Checked
        lvnc.localcopy = vnclocalcopy.Checked

        If linux_vnc_edit = False Then
            newItem = New ListViewItem(linux_vnc_index & ".")
            newItem.Checked = True
            ' A blank description becomes "New" plus the counter, for example "New4".
            If lvnc.description = "" Then
                lvnc.description = "New" & linux_vnc_index
            End If
            newItem.SubItems.Add(lvnc.description)
            newItem.SubItems.Add(lvnc.host)
            item1 = newItem

            globalv7vncArray.Add(lvnc)
        Else
            ' The row label is one-based: linux_vnc_idx 0 gives "1.".
            newItem = New ListViewItem(linux_vnc_idx + 1 & ".")
            newItem.Checked = True
            newItem.SubItems.Add(lvnc.description)
            newItem.SubItems.Add(lvnc.host)
            item1 = newItem

            globalv7vncArray(linux_vnc_idx) = lvnc
        End If
        ' Clearing the flag makes the next opening of the form an add.
        linux_vnc_edit = False
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancel leaves item1 and globalv7vncArray unchanged and only records the cancel in the
        ' shared flag.
        Cancled = True
        If linux_vnc_edit = True Then
            linux_vnc_index = linux_vnc_index + 1
        End If
        Me.Close()
    End Sub

    Private Sub Linux_VNC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If linux_vnc_edit = True Then
            ' This decrement is paired with the increment in Button1_Click or Button2_Click.
            linux_vnc_index = linux_vnc_index - 1
            Dim ldisk As vnc
            ' The entry at linux_vnc_idx must be a vnc, or the cast throws.
            ldisk = CType(globalv7vncArray(linux_vnc_idx), vnc)

            vncdescription.Text = ldisk.description
            vnchost.Text = ldisk.host
            vnccolors.Text = ldisk.colors
            vncautoconnect.Checked = ldisk.autoconnect
            vncdisplay.Text = ldisk.display
            vncpassword.Text = ldisk.password
            vncfullscreen.Checked = ldisk.fullscreen
            vncping.Checked = ldisk.ping
            vnclocalcopy.Checked = ldisk.localcopy
        End If
    End Sub

End Class
