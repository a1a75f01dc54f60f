Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The file server field, as its siblings TextBox2 (root path) and TextBox3 (WDM server) do.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        fileserver = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Edits the selected ICA session in WTOS_ICA in edit mode. The dialog replaces entry
    ''' wtos_ica_idx of globalicaArray in place, so its new row goes back to the same position of
    ''' ListView2: row i and entry i stay in step. Edit does nothing when no row is selected.
    ''' </summary>
    Private Sub Edit_WTOS_ICA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_WTOS_ICA.Click
        If ListView2.SelectedIndices.Count > 0 Then
            GlobalVar.wtos_ica_edit = True
            GlobalVar.wtos_ica_idx = ListView2.SelectedIndices(0)

            Dim Dialog As New WTOS_ICA
            Dialog.ShowDialog()

            ' Only Cancled decides whether item1 replaces the row.
            If GlobalVar.Cancled = False Then
                ListView2.Items.RemoveAt(GlobalVar.wtos_ica_idx)
                ListView2.Items.Insert(GlobalVar.wtos_ica_idx, GlobalVar.item1)
            End If
            Dialog = Nothing
            GlobalVar.Cancled = False
            GlobalVar.wtos_ica_edit = False
        End If
    End Sub

    ''' <summary>
    ''' Edits the selected RDP session in WTOS_RDP in edit mode, keeping row i of ListView1 and
    ''' entry i of globalrdpArray in step as Edit_WTOS_ICA_Click does.
    ''' </summary>
    Private Sub Edit_WTOS_RDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_WTOS_RDP.Click
        If ListView1.SelectedIndices.Count > 0 Then
            GlobalVar.wtos_rdp_edit = True
            GlobalVar.wtos_rdp_idx = ListView1.SelectedIndices(0)

            Dim Dialog As New WTOS_RDP
            Dialog.ShowDialog()

            If GlobalVar.Cancled = False Then
                ListView1.Items.RemoveAt(GlobalVar.wtos_rdp_idx)
                ListView1.Items.Insert(GlobalVar.wtos_rdp_idx, GlobalVar.item1)
            End If
            Dialog = Nothing
            GlobalVar.Cancled = False
            GlobalVar.wtos_rdp_edit = False
        End If
    End Sub

    '*******************************Info about*********************************************
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim f As New Über()
        Dim result As DialogResult = f.ShowDialog()
        If (result = DialogResult.OK) Then
        End If
        f = Nothing
    End Sub
End Class
