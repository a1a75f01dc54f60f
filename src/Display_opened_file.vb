''' <summary>
''' Shows the text of the configuration file that was opened, read-only, and closes.
''' </summary>
Public Class Display_opened_file
    Inherits Wizard_Tips

    Public Sub New(ByVal content As String)
        Me.Text = "Loaded file"
        RichTextBox1.Text = content
    End Sub
End Class
