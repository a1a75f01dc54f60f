Imports System.Globalization
Public Class Linuxv7_Firefox


    Sub New()
        ' Culture is set on the thread before InitializeComponent so the form's localized
        ' resources load in the guilanguage culture.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(guilanguage)
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' In edit mode the load handler lowered this counter by one, so this increment restores
        ' it; in add mode it advances to the new entry's number.
        linux_firefox_index += 1
        Dim description As String
        Dim item1 As System.Windows.Forms.ListViewItem
        ' Each save builds a new fire object from the controls instead of changing the stored one.
        v7fire = New fire
        v7fire.description = ffdescription.Text
        v7fire.URL = ffurl.Text
        v7fire.resolution = ffresolution.Text
        v7fire.autoconnect = ffautoconnect.Checked
        v7fire.autologin = ff_autologin.Checked
        v7fire.reconnect = ff_reconnect.Text
        v7fire.mode = ffmode.Text
        v7fire.browserprefsurl = ffbrowserprefsurl.Text
        v7fire.icon = fficon.Text
        v7fire.showmenu = ffshowstart.Checked
        v7fire.showdesktop = ffshowdesktop.Checked
        v7fire.startmenutitel = ffstartmenutitel.Text
        v7fire.localcopy = fflocalcopy.Checked


        If linux_firefox_edit = False Then
            ' Add mode numbers the row with the counter, and an empty description becomes "New"
            ' plus that counter, so counter 3 gives "New3".
            item1 = New ListViewItem(linux_firefox_index & ".")
            item1.Checked = True

            If v7fire.description = "" Then
                v7fire.description = "New" & linux_firefox_index
            End If
            description = v7fire.description
            item1.SubItems.Add(description)
            item1.SubItems.Add(v7fire.URL)
            ' The finished row is handed back through GlobalVar.item1 for the caller to place.
            GlobalVar.item1 = item1
            globalv7fireArray.Add(v7fire)
        Else
            ' linux_firefox_idx is zero-based, so index 0 shows as "1.", and the entry at that
            ' position is replaced.
            item1 = New ListViewItem(linux_firefox_idx + 1 & ".")
            item1.Checked = True
            item1.SubItems.Add(v7fire.description)
            item1.SubItems.Add(v7fire.URL)
            GlobalVar.item1 = item1
            globalv7fireArray.Item(linux_firefox_idx) = v7fire
        End If
        ' Clearing the flag makes the next opening of the form start in add mode.
        linux_firefox_edit = False
        Me.Close()
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Cancled tells the caller nothing was saved; in edit mode the counter is raised to undo
        ' the load's decrement.
        Cancled = True
        If linux_firefox_edit = True Then
            linux_firefox_index += 1
        End If
        Me.Close()
    End Sub

    Private Sub Linux_Firefox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Edit mode fills the controls from the entry at linux_firefox_idx and lowers the counter,
        ' which save or cancel raises again.
        If linux_firefox_edit = True Then
            linux_firefox_index -= 1
            Dim tempfire As fire
            tempfire = globalv7fireArray.Item(linux_firefox_idx)
            ffdescription.Text = tempfire.description
            ffurl.Text = tempfire.URL
            ffresolution.Text = tempfire.resolution
            ffautoconnect.Checked = tempfire.autoconnect
            ff_autologin.Checked = tempfire.autologin
            ff_reconnect.Text = tempfire.reconnect
            ffmode.Text = tempfire.mode
            ffbrowserprefsurl.Text = tempfire.browserprefsurl
            fficon.Text = tempfire.icon
            ffshowstart.Checked = tempfire.showmenu
            ffshowdesktop.Checked = tempfire.showdesktop
            ffstartmenutitel.Text = tempfire.startmenutitel
            fflocalcopy.Checked = tempfire.localcopy
        End If
    End Sub
End Class
