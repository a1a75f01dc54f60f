Friend Module Lists
    ''' <summary>Picks a list entry as a user does; the entry must be in the list.</summary>
    Public Sub Pick(ByVal box As ComboBox, ByVal item As String)
        box.SelectedIndex = box.Items.IndexOf(item)
        Assert.Equal(item, box.Text)
    End Sub
End Module
