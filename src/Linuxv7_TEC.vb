' A dialog that creates or edits one tec entry in globalv7tecArray, steered by the shared values
' linux_tec_edit, linux_tec_idx and linux_tec_index. In edit mode, Load copies the stored entry at
' linux_tec_idx into the controls. Button1 builds a fresh tec from the controls, then either
' appends it or replaces the entry at linux_tec_idx, and leaves a matching list row in item1.
' Button2 sets Cancled and closes without storing anything. Load, Button1 and Button2 adjust
' linux_tec_index together so that an edit leaves it unchanged overall.
Imports System.Globalization
Imports System.Threading

Public Class Linuxv7_TEC
    Sub New()
        ' The UI culture must be set before InitializeComponent so the form's localized resources
        ' load in the language named by guilanguage.
        Thread.CurrentThread.CurrentUICulture = _
            New CultureInfo(guilanguage)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' This runs on every OK. In edit mode Load has already decremented the counter, so 5
        ' becomes 4 on load and 5 again here.
        linux_tec_index = linux_tec_index + 1
        ' Every field comes from the controls, so in edit mode nothing is carried over from the
        ' previous entry.
        v7tec = New tec
        v7tec.description = Description.Text
        v7tec.host = Host.Text
        v7tec.command = Command.Text
        v7tec.autoconnect = autoconnect.Checked
        v7tec.reconnect = reconnect.Text
        v7tec.filename = filename.Text
        v7tec.filepath = filepath.Text
        v7tec.uimenu = menubar.Checked
        v7tec.uitoolbar = toolbar.Checked
        v7tec.uistatus = status.Checked
        v7tec.uibuttons = button.Checked
        v7tec.ping = ping.Checked
        v7tec.terminalname = terminalname.Text
        v7tec.terminaltype = terminaltype.Text
        v7tec.resolution = resolution.Text
        v7tec.fullscreen = tecfullscreen.Checked
        v7tec.scriptname = Scriptname.Text
        v7tec.deviceid = deviceid.Text
        v7tec.phone = phone.Text
        v7tec.port = port.Text
        v7tec.echo = echo.Checked
        v7tec.icon = icons.Text
        v7tec.showmenu = tecshowstart.Checked
        v7tec.showdesktop = tecshowdesktop.Checked
        v7tec.startmenutitel = tecstartmenutitel.Text
        v7tec.localcopy = localcopy.Checked

        If linux_tec_edit = False Then
            Dim item As New ListViewItem(linux_tec_index & ".")
            item.Checked = True
            ' Only new entries get a default name. For example, with index 4 an empty description
            ' becomes "New4", and the array and the row both get it.
            If v7tec.description = "" Then
                v7tec.description = "New" & linux_tec_index
            End If
            item.SubItems.Add(v7tec.description)
            item.SubItems.Add(v7tec.host)

            item1 = item

            globalv7tecArray.Add(v7tec)
        Else
            ' linux_tec_idx is zero-based, so the row label is one higher; for example, idx 2
            ' gives "3.".
            Dim item As New ListViewItem((linux_tec_idx + 1).ToString & ".")
            item.Checked = True
            item.SubItems.Add(v7tec.description)
            item.SubItems.Add(v7tec.host)
            item1 = item

            globalv7tecArray.Item(linux_tec_idx) = v7tec
        End If
        ' Resetting the flag makes the next opening of the dialog default to creating a new entry.
        linux_tec_edit = False

        Me.Close()
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Cancled = True
        ' This undoes Load's decrement in edit mode. In new mode the counter was never changed, so
        ' it is left alone.
        If linux_tec_edit = True Then
            linux_tec_index = linux_tec_index + 1
        End If

        Me.Close()
    End Sub
    Private Sub Linux_TEC_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If linux_tec_edit = True Then
            ' This is paired with the increment in Button1 or Button2, so editing never changes
            ' the counter.
            linux_tec_index = linux_tec_index - 1
            Dim tmptec As tec
            tmptec = globalv7tecArray(linux_tec_idx)
            Description.Text = tmptec.description

            Host.Text = tmptec.host
            Command.Text = tmptec.command
            autoconnect.Checked = tmptec.autoconnect
            reconnect.Text = tmptec.reconnect
            filename.Text = tmptec.filename
            filepath.Text = tmptec.filepath
            menubar.Checked = tmptec.uimenu
            toolbar.Checked = tmptec.uitoolbar
            status.Checked = tmptec.uistatus
            button.Checked = tmptec.uibuttons
            ping.Checked = tmptec.ping
            terminalname.Text = tmptec.terminalname
            terminaltype.Text = tmptec.terminaltype
            resolution.Text = tmptec.resolution
            tecfullscreen.Checked = tmptec.fullscreen
            Scriptname.Text = tmptec.scriptname
            deviceid.Text = tmptec.deviceid
            phone.Text = tmptec.phone
            port.Text = tmptec.port
            echo.Checked = tmptec.echo
            icons.Text = tmptec.icon
            tecshowstart.Checked = tmptec.showmenu
            tecshowdesktop.Checked = tmptec.showdesktop
            tecstartmenutitel.Text = tmptec.startmenutitel
            localcopy.Checked = tmptec.localcopy
        End If
    End Sub
End Class
