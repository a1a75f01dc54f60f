''' <summary>
''' Tells that a newer version is out: shows the message that the update check composed, and
''' closes.
''' </summary>
Public Class Update
    Inherits Wizard_Tips

    Public Sub New(ByVal message As String)
        Me.Text = "Update"
        RichTextBox1.Text = message
    End Sub
End Class
