''' <summary>
''' How a configuration add-on for a CE thin client is made.
''' </summary>
Public Class CE_Tips
    Inherits Wizard_Tips

    Public Sub New()
        Me.Text = "How to create a CE configuration add-on"
        RichTextBox1.Text = "1. Configure one CE thin client as all of them should be, then export its registry with the registry editor (a .reg file, Unicode)." & vbCrLf & _
            "2. Load Settings: choose that .reg file. Keys of the image upgrade are moved aside, so that the add-on does not disturb later upgrades." & vbCrLf & _
            "3. Enter a company name of at most 16 characters and a build number; a higher build number replaces an older add-on on the clients." & vbCrLf & _
            "4. Tick the connections (ICA, RDP, browser, terminal emulation) and the security settings that are to be deleted before the exported ones are applied; tick the factory option to make the settings the client's factory defaults too." & vbCrLf & _
            "5. Generate asks for a folder and writes params.ini and config.bin into it. Put both into the add-on folder of the upgrade server, from which the clients install them." & vbCrLf & vbCrLf & _
            "New clears the loaded file and the entries."
    End Sub
End Class
