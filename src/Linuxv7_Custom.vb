Public Class Linuxv7_Custom
    Sub New()
        ' The UI culture must be set before InitializeComponent, or the labels load in the default
        ' language.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(guilanguage)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' OK builds a new custom entry (a command run as a session) from the fields: in add mode it is
    ''' appended to globalv7customArray, in edit mode it replaces entry linux_custom_idx. item1
    ''' carries the list row (number, description, command) back to the editor.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim newItem As ListViewItem

        linux_custom_index = linux_custom_index + 1
        lcustom = New custom()

        lcustom.description = customdescription.Text
        lcustom.command = customcommand.Text
        lcustom.reconnect = customreconnect.Checked
        lcustom.reconnectseconds = customreconnectseconds.Text
        lcustom.autoconnect = customautoconnect.Checked
        lcustom.useterminal = customuseterminal.Checked
        lcustom.localcopy = customlocalcopy.Checked

        If linux_custom_edit = False Then
            newItem = New ListViewItem(linux_custom_index & ".")
            newItem.Checked = True
            ' Only new entries get a default name, e.g. index 4 gives "New4".
            If lcustom.description = "" Then
                lcustom.description = "New" & linux_custom_index
            End If
            newItem.SubItems.Add(lcustom.description)
            newItem.SubItems.Add(lcustom.command)
            item1 = newItem

            globalv7customArray.Add(lcustom)
        Else
            ' linux_custom_idx is zero-based and the row number one-based, so idx 2 shows as "3.".
            newItem = New ListViewItem(linux_custom_idx + 1 & ".")
            newItem.Checked = True
            newItem.SubItems.Add(lcustom.description)
            newItem.SubItems.Add(lcustom.command)
            item1 = newItem

            globalv7customArray(linux_custom_idx) = lcustom
        End If
        linux_custom_edit = False
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Cancled = True
        If linux_custom_edit = True Then
            linux_custom_index = linux_custom_index + 1
        End If
        Me.Close()
    End Sub

    Private Sub Linuxv7_Custom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If linux_custom_edit = True Then
            ' In edit mode the index is lowered here and raised again on OK, so editing leaves
            ' the count unchanged.
            linux_custom_index = linux_custom_index - 1
            Dim entry As custom = CType(globalv7customArray(linux_custom_idx), custom)

            customdescription.Text = entry.description
            customcommand.Text = entry.command
            customreconnect.Checked = entry.reconnect
            customreconnectseconds.Text = entry.reconnectseconds
            customautoconnect.Checked = entry.autoconnect
            customuseterminal.Checked = entry.useterminal
            customlocalcopy.Checked = entry.localcopy
        End If
    End Sub

End Class
