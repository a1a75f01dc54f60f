''' <summary>
''' General tips for the WTOS editor: how a wnos.ini comes about.
''' </summary>
Public Class General_Tips
    Inherits Wizard_Tips

    Public Sub New()
        Me.Text = "General tips"
        RichTextBox1.Text = "The WTOS editor writes wnos.ini, the file that a WTOS thin client loads from its file server at start." & vbCrLf & vbCrLf & _
            "- Set the options on the tabs; only what you set is written to the file." & vbCrLf & _
            "- Add Citrix ICA and RDP sessions on their tabs; tick encryption to store user names and passwords encoded." & vbCrLf & _
            "- File > Generate asks for a folder and writes wnos.ini into it. Copy it into the wnos folder of the file server (FTP or HTTP) that the thin clients use." & vbCrLf & _
            "- File > Open reads an existing wnos.ini back into the editor; File > New starts again with an empty configuration." & vbCrLf & _
            "- Display configured file shows the file as it would be generated now, Display loaded file the file that was opened." & vbCrLf & _
            "- The default folder for Generate and Open is set in Settings."
    End Sub
End Class
