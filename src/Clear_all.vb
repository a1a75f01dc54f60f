''' <summary>
''' Asks whether the whole configuration is to be cleared. Yes sets newconfig, No leaves it
''' False; the editors' ClearAll reads only that.
''' </summary>
Public Class Clear_all
    Inherits Wizard_Tips

    Friend WithEvents Yes_Button As New System.Windows.Forms.Button

    Public Sub New()
        Me.Text = "New configuration"
        RichTextBox1.Text = "Clear all settings and sessions of the current configuration?"
        Schliessen.Text = "No"
        Yes_Button.Text = "Yes"
        Yes_Button.Size = Schliessen.Size
        Yes_Button.Location = New Point(Schliessen.Left - Schliessen.Width - 8, Schliessen.Top)
        Yes_Button.DialogResult = DialogResult.OK
        Me.Controls.Add(Yes_Button)
        Me.AcceptButton = Yes_Button
        newconfig = False
    End Sub

    Private Sub Yes_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yes_Button.Click
        newconfig = True
        Me.Close()
    End Sub
End Class
