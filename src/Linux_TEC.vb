' Edits one tec entry through a dialog whose controls map one to one onto tec fields. The form
' reads the shared linux_tec_edit flag, and linux_tec_idx when that flag is true; in that case
' Load fills the controls from globalltecArray. Saving builds a fresh tec from the controls and
' either appends it or overwrites the selected slot, then leaves a numbered ListViewItem in item1.
' The shared counter linux_tec_index is adjusted so that an edit, saved or cancelled, leaves it
' where it started.
Imports System
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types
Imports System.Windows.Forms
Imports System.Xml.XPath
Imports System.Threading
Imports System.Globalization
Imports System.Web

Public Class Linux_TEC

    Sub New()
        ' The UI culture is set before InitializeComponent so that the localized resources loaded
        ' there follow guilanguage.
        Dim ci = New CultureInfo(guilanguage)
        Thread.CurrentThread.CurrentUICulture = ci

        InitializeComponent()
    End Sub
#Region "tec_linux"
    ''' <summary>
    ''' Every save raises the counter; in edit mode this undoes the decrement made in Load, so the
    ''' net count stays the same.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        linux_tec_index = linux_tec_index + 1
        ltec = New tec
        ltec.description = Description.Text
        ltec.host = Host.Text
        ltec.command = Command.Text
        ltec.autoconnect = autoconnect.Checked
        ltec.reconnect = reconnect.Text
        ltec.filename = filename.Text
        ltec.filepath = filepath.Text
        ltec.uimenu = menubar.Checked
        ltec.uitoolbar = toolbar.Checked
        ltec.uistatus = status.Checked
        ltec.uibuttons = button.Checked
        ltec.ping = ping.Checked
        ltec.terminalname = terminalname.Text
        ltec.terminaltype = terminaltype.Text
        ltec.resolution = resolution.Text
        ltec.scriptname = Scriptname.Text
        ltec.phone = phone.Text
        ltec.port = port.Text
        ltec.echo = echo.Checked
        ltec.icon = icons.Text
        ltec.showmenu = tecshowstart.Checked
        ltec.showdesktop = tecshowdesktop.Checked
        ltec.startmenutitel = tecstartmenutitel.Text
        ltec.localcopy = localcopy.Checked
        ' In add mode, with linux_tec_index at 3 the counter becomes 4, the row reads "4." and a
        ' blank description becomes "New4".
        If linux_tec_edit = False Then
            Dim item As New ListViewItem(CStr(linux_tec_index) & ".")
            item.Checked = True

            If ltec.description = "" Then
                ltec.description = "New" & CStr(linux_tec_index)
            End If
            item.SubItems.Add(ltec.description)
            item.SubItems.Add(ltec.host)
            item1 = item
            globalltecArray.Add(ltec)
        Else
            ' In edit mode the row number is the zero-based slot plus one, so slot 1 shows as
            ' "2.", and the stored entry is replaced in place.
            Dim item As New ListViewItem(CStr(linux_tec_idx + 1) & ".")
            item.Checked = True
            item.SubItems.Add(ltec.description)
            item.SubItems.Add(ltec.host)
            item1 = item
            globalltecArray.Item(linux_tec_idx) = ltec
        End If
        ' Clearing the flag makes the next opening of the form default to add mode.
        linux_tec_edit = False
        Me.Close()
    End Sub
#End Region

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancel leaves item1 and globalltecArray untouched. Only edit mode restores the counter,
        ' because only Load in edit mode lowered it.
        Cancled = True
        If linux_tec_edit = True Then
            linux_tec_index = linux_tec_index + 1
        End If
        Me.Close()
    End Sub

    Private Sub Linux_TEC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If linux_tec_edit = True Then
            Dim ltec As tec
            ' Lowered here and raised again by either button, so opening an edit never changes the
            ' count.
            linux_tec_index = linux_tec_index - 1
            ltec = globalltecArray.Item(linux_tec_idx)
            Description.Text = ltec.description
            Host.Text = ltec.host
            Command.Text = ltec.command
            autoconnect.Checked = ltec.autoconnect
            reconnect.Text = ltec.reconnect
            filename.Text = ltec.filename
            filepath.Text = ltec.filepath
            menubar.Checked = ltec.uimenu
            toolbar.Checked = ltec.uitoolbar
            status.Checked = ltec.uistatus
            button.Checked = ltec.uibuttons
            ping.Checked = ltec.ping
            terminalname.Text = ltec.terminalname
            terminaltype.Text = ltec.terminaltype
            resolution.Text = ltec.resolution
            Scriptname.Text = ltec.scriptname
            phone.Text = ltec.phone
            port.Text = ltec.port
            echo.Checked = ltec.echo
            icons.Text = ltec.icon
            tecshowstart.Checked = ltec.showmenu
            tecshowdesktop.Checked = ltec.showdesktop
            tecstartmenutitel.Text = ltec.startmenutitel
            localcopy.Checked = ltec.localcopy

        End If
    End Sub
End Class
