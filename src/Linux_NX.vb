''' <summary>
''' Edits or adds one nx connection record held in the shared globallnxArray, with linux_nx_edit
''' choosing the mode and linux_nx_idx naming the slot. In edit mode, Load fills the fields from
''' that slot and steps linux_nx_index back. Button1 then steps it forward again, writes the record
''' and leaves a list row in item1 for the caller. Button2 sets Cancled and undoes the Load step.
''' </summary>
Public Class Linux_NX

    Sub New()
        ' The UI culture is set before InitializeComponent so localized resources load in
        ' guilanguage.
        Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(guilanguage)
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' In edit mode this cancels Load's decrement; when adding, it advances the counter, e.g. 3
        ' becomes 4 and the row reads "4.".
        linux_nx_index = linux_nx_index + 1

        lnx = New nx
        lnx.description = nxdescription.Text
        lnx.host = nxhost.Text
        lnx.username = nxusername.Text
        lnx.autoconnect = nxautoconnect.Checked
        lnx.ping = nxping.Checked
        lnx.localcopy = nxlocalcopy.Checked

        If Not linux_nx_edit Then
            Dim listitem As New ListViewItem(CStr(linux_nx_index) + ".")
            listitem.Checked = True
            If lnx.description = "" Then
                lnx.description = "New" + CStr(linux_nx_index)
            End If
            listitem.SubItems.Add(lnx.description)
            listitem.SubItems.Add(lnx.host)
            item1 = listitem
            globallnxArray.Add(lnx)
        Else
            ' The label is the zero-based slot plus one, e.g. slot 2 shows "3.".
            Dim listitem As New ListViewItem(CStr(linux_nx_idx + 1) + ".")
            listitem.Checked = True
            listitem.SubItems.Add(lnx.description)
            listitem.SubItems.Add(lnx.host)
            item1 = listitem

            globallnxArray(linux_nx_idx) = lnx
        End If
        linux_nx_edit = False
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Cancled = True
        If linux_nx_edit Then
            linux_nx_index = linux_nx_index + 1
        End If

        Me.Close()
    End Sub

    Private Sub Linux_nx_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If linux_nx_edit Then
            linux_nx_index = linux_nx_index - 1

            Dim linuxnx As nx = globallnxArray(linux_nx_idx)
            nxdescription.Text = linuxnx.description
            nxhost.Text = linuxnx.host
            nxusername.Text = linuxnx.username
            nxautoconnect.Checked = linuxnx.autoconnect
            nxping.Checked = linuxnx.ping
            nxlocalcopy.Checked = linuxnx.localcopy
        End If


    End Sub

End Class
