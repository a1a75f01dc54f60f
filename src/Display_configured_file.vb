''' <summary>
''' Shows the text of the configuration file that was generated, read-only, and closes.
''' </summary>
Public Class Display_configured_file
    Inherits Wizard_Tips

    Public Sub New(ByVal content As String)
        Me.Text = "Configured file"
        RichTextBox1.Text = content
    End Sub
End Class
