''' <summary>
''' Help for the DDC lite tab: one wnos.ini for each thin client, kept in a MySQL database.
''' </summary>
Public Class DDClite_Help
    Inherits Wizard_Tips

    Public Sub New()
        Me.Text = "How to configure DDC lite"
        RichTextBox1.Text = "DDC lite keeps one wnos.ini for each thin client, by its MAC address, in the MySQL database wyseini." & vbCrLf & vbCrLf & _
            "1. Enter the MySQL server (empty means localhost), an administrator and its password, and create the database." & vbCrLf & _
            "2. Create a database user; its name and password are stored encoded on this computer and used from then on." & vbCrLf & _
            "3. Set the configuration in the editor, enter the MAC address of a thin client and add the device: the configuration is generated and stored for it, replacing an older one." & vbCrLf & _
            "4. Refresh lists the stored devices. Select devices to show their wnos.ini, to load one into the editor and change it, to delete them, or to wake them up with Wake-on-LAN."
    End Sub
End Class
