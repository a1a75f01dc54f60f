' Provides the dialog for adding or editing one Linux Firefox connection, stored as a fire record
' in the shared globallfireArray. In edit mode, Load copies the entry at linux_firefox_idx into
' the controls. OK builds a new fire from the controls, then either appends it or replaces that
' entry, and leaves the matching list row in item1. Unless linux_ff_open is set, Load lowers the
' shared counter linux_firefox_index and OK or Cancel raise it again, so an edit leaves it
' unchanged.
Imports System.Globalization
Imports System.Threading
Public Class Linux_Firefox
    'Standard Variablen Übergabe
    Public Sub New()

        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(guilanguage)
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    'Zum Blick in die globalfireArray; Verbindungen
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If linux_ff_open = False Then
            ' In edit mode this undoes the decrement from Load. For a new entry it yields the next
            ' number, so an index of 3 becomes 4 and the row shows "4.".
            linux_firefox_index = linux_firefox_index + 1
        End If

        lfire = New fire
        lfire.description = ffdescription.Text
        lfire.URL = ffurl.Text
        lfire.resolution = ffresolution.Text
        lfire.autoconnect = ffautoconnect.Checked
        lfire.mode = ffmode.Text
        lfire.browserprefsurl = ffbrowserprefsurl.Text
        lfire.icon = fficon.Text
        lfire.showmenu = ffshowstart.Checked
        lfire.showdesktop = ffshowdesktop.Checked
        lfire.startmenutitel = ffstartmenutitel.Text
        lfire.localcopy = fflocalcopy.Checked

        ' New entries are appended to the array, while edits overwrite the entry in place and keep
        ' its position.
        If Not linux_firefox_edit Then

            Dim listviewitem1 As New ListViewItem(linux_firefox_index & ".")
            listviewitem1.Checked = True
            ' An empty description falls back to "New" plus the number, for example "New4".
            If lfire.description = "" Then
                lfire.description = "New" & linux_firefox_index
            End If
            listviewitem1.SubItems.Add(lfire.description)
            listviewitem1.SubItems.Add(lfire.URL)
            item1 = listviewitem1
            globallfireArray.Add(lfire)
        Else
            ' The row label is 1-based, so idx 0 shows "1.".
            Dim listviewitem1 As New ListViewItem(linux_firefox_idx + 1 & ".")
            listviewitem1.Checked = True
            listviewitem1.SubItems.Add(lfire.description)
            listviewitem1.SubItems.Add(lfire.URL)
            item1 = listviewitem1
            globallfireArray(linux_firefox_idx) = lfire
        End If

        ' Resetting the flag makes the next opening default to adding.
        linux_firefox_edit = False
        Me.Close()

    End Sub

    'Cancel
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The dialog is marked as cancelled, and item1 is not set on this path.
        Cancled = True

        ' Only edit mode changed the counter in Load, so only edit mode restores it here.
        If linux_firefox_edit AndAlso linux_ff_open = False Then
            linux_firefox_index = linux_firefox_index + 1
        End If

        Me.Close()

    End Sub

    Private Sub Linux_Firefox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If linux_firefox_edit Then
            If linux_ff_open = False Then
                linux_firefox_index = linux_firefox_index - 1
            End If

            Dim liste As fire

            ' linux_firefox_idx must be a valid 0-based index into globallfireArray.
            liste = globallfireArray(linux_firefox_idx)

            ffdescription.Text = liste.description
            ffurl.Text = liste.URL
            ffresolution.Text = liste.resolution
            ffautoconnect.Checked = liste.autoconnect
            ffmode.Text = liste.mode
            ffbrowserprefsurl.Text = liste.browserprefsurl
            fficon.Text = liste.icon
            ffshowstart.Checked = liste.showmenu
            ffshowdesktop.Checked = liste.showdesktop
            ffstartmenutitel.Text = liste.startmenutitel
            fflocalcopy.Checked = liste.localcopy

        End If

    End Sub

End Class
