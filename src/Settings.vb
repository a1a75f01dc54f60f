' Loads a default folder path from the current user's registry, writing "c:\" there when no value
' exists, and shows it in TextBox1. Each edit of the text box is copied into
' GlobalVar.settings_path. Button1 saves that value back to the registry, then has
' MakeSureDirectoryPathExists create the folder before the form closes.
Imports Microsoft.Win32

Public Class Settings
    Private k, oReg As RegistryKey
    Private strValue As String
    Public Declare Function MakePath Lib "imagehlp.dll" Alias "MakeSureDirectoryPathExists" (ByVal lpPath As String) As Integer

    Private Sub Settings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        k = Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)

        ' "DEFAULT-VALUE" marks a missing DefaultPath value so that a first run stores "c:\".
        strValue = k.GetValue("DefaultPath", "DEFAULT-VALUE").ToString
        If strValue = "DEFAULT-VALUE" Then
            k.SetValue("DefaultPath", "c:\")
            strValue = "c:\"
        End If
        k.Close()
        Me.TextBox1.Text = strValue
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        k = Registry.CurrentUser.OpenSubKey("Software\\BelteNex\\ConfGen", True)
        k.SetValue("DefaultPath", GlobalVar.settings_path)
        k.Close()

        ' MakeSureDirectoryPathExists creates only the folders up to the last backslash, so
        ' "d:\a\b" would create only "d:\a" without this step. The registry already holds the path
        ' without the added backslash.
        If Not GlobalVar.settings_path.EndsWith("\") Then
            GlobalVar.settings_path = GlobalVar.settings_path + "\"
        End If

        If MakePath(GlobalVar.settings_path) = 0 Then
            ' Only "en-US" and "de" get a failure message; any other language shows nothing.
            If GlobalVar.guilanguage = "en-US" Then
                MessageBox.Show("Path could not be created. Please create manually.")
            End If
            If GlobalVar.guilanguage = "de" Then
                MessageBox.Show("Pfad konnte nicht angelegt werden. Bitte legen Sie ihm manuell an.")
            End If
        End If
        Me.Close()

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        GlobalVar.settings_path = Me.TextBox1.Text
    End Sub

End Class
