''' <summary>
''' A dialog that adds or edits one VNC connection entry kept in GlobalVar.globallvncArray. If
''' GlobalVar.linux_vnc_edit is set before opening, Load fills the fields from the entry at
''' linux_vnc_idx. OK copies the fields into a new GlobalVar.lvnc, then appends it or replaces that
''' entry, and leaves a matching ListViewItem in GlobalVar.item1. Cancel sets GlobalVar.Cancled and
''' closes without changing the array.
''' </summary>
Public Class Linux_VNC
    Public Sub New()
        ' The culture is set before InitializeComponent so the form's localized resources load in
        ' the chosen language.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(GlobalVar.guilanguage)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' Runs on every OK; in edit mode Load has already decremented it, so an edit leaves it
        ' unchanged (3 becomes 2, then 3 again).
        GlobalVar.linux_vnc_index += 1
        Dim item1 As ListViewItem

        GlobalVar.lvnc = New GlobalVar.vnc
        GlobalVar.lvnc.description = vncdescription.Text
        GlobalVar.lvnc.host = vnchost.Text
        GlobalVar.lvnc.colors = vnccolors.Text
        GlobalVar.lvnc.autoconnect = vncautoconnect.Checked
        GlobalVar.lvnc.display = vncdisplay.Checked
        GlobalVar.lvnc.password = vncpassword.Text
        GlobalVar.lvnc.fullscreen = vncfullscreen.Checked
        GlobalVar.lvnc.localcopy = vnclocalcopy.Checked

        If GlobalVar.linux_vnc_edit = False Then

            item1 = New ListViewItem(CType(GlobalVar.linux_vnc_index, String) + ".")
            item1.Checked = True
            If GlobalVar.lvnc.description = "" Then
                ' An empty description gets a default, for example "New4" when the counter is 4.
                GlobalVar.lvnc.description = "New" + CType(GlobalVar.linux_vnc_index, String)
            End If
            item1.SubItems.Add(GlobalVar.lvnc.description)
            item1.SubItems.Add(GlobalVar.lvnc.host)
            GlobalVar.item1 = item1
            GlobalVar.globallvncArray.Add(GlobalVar.lvnc)
        Else
            ' linux_vnc_idx is zero-based, so entry 0 is labelled "1.".
            item1 = New ListViewItem(CType(GlobalVar.linux_vnc_idx + 1, String) + ".")
            item1.Checked = True
            item1.SubItems.Add(GlobalVar.lvnc.description)
            item1.SubItems.Add(GlobalVar.lvnc.host)
            GlobalVar.item1 = item1
            GlobalVar.globallvncArray.Item(GlobalVar.linux_vnc_idx) = GlobalVar.lvnc
        End If
        ' Clearing the flag makes the next opening default to add mode.
        GlobalVar.linux_vnc_edit = False
        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        GlobalVar.Cancled = True
        If GlobalVar.linux_vnc_edit = True Then
            ' Undoes the decrement made in Load, since OK's increment does not run on cancel.
            GlobalVar.linux_vnc_index += 1
        End If

        Me.Close()
    End Sub

    Private Sub Linux_VNC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If GlobalVar.linux_vnc_edit = True Then
            GlobalVar.linux_vnc_index -= 1
            Dim edit1 As GlobalVar.vnc = GlobalVar.globallvncArray.Item(GlobalVar.linux_vnc_idx)
            vncdescription.Text = edit1.description
            vnchost.Text = edit1.host
            vnccolors.Text = edit1.colors
            vncautoconnect.Checked = edit1.autoconnect
            vncdisplay.Checked = edit1.display
            vncpassword.Text = edit1.password
            vncfullscreen.Checked = edit1.fullscreen
            vnclocalcopy.Checked = edit1.localcopy
        End If
    End Sub
End Class
