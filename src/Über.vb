''' <summary>
''' About: the program's name, its version and the copyright, as the assembly holds them.
''' </summary>
Public Class Über
    Inherits Wizard_Tips

    Public Sub New()
        Me.Text = "About"
        RichTextBox1.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString & vbCrLf & vbCrLf & My.Application.Info.Copyright
    End Sub
End Class
