''' <summary>
''' Tells where feedback goes, and closes.
''' </summary>
Public Class Feedback
    Inherits Wizard_Tips

    Public Sub New()
        Me.Text = "Feedback"
        RichTextBox1.Text = "Questions, wishes and error reports are welcome." & vbCrLf & vbCrLf & "Please send them by e-mail to support@vendor.example, with the product you configure (WTOS, Linux, Linux V7, Viance, CE or DirCom) and the version of this program."
    End Sub
End Class
