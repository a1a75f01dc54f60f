Imports System.Drawing.Printing
Imports System.Text
Imports System.Web
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports MySql.Data.MySqlClient

Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    Private Sub DB_edit_wnos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB_edit_wnos.Click

        'Edit config... automatically opens it in confgen when OK
        Dim ConfGen As RegistryKey
        ' Opened writable and created when absent, so ConfGen is never Nothing when the values are
        ' read below.
        ConfGen = Registry.LocalMachine.OpenSubKey("Software\\BelteNex\\ConfGen", True)
        If ConfGen Is Nothing Then
            ConfGen = Registry.LocalMachine.CreateSubKey("Software\\BelteNex\\ConfGen")
        End If
        ' "DEFAULT-VALUE" marks a missing registry entry; only then, or with an empty one, are the
        ' credentials taken from TextBox64 and TextBox67.
        DBUser_enc = ConfGen.GetValue("DBUser", "DEFAULT-VALUE").ToString
        DBPassword_enc = ConfGen.GetValue("DBPassword", "DEFAULT-VALUE").ToString
        If DBUser_enc = Nothing Or DBUser_enc = "DEFAULT-VALUE" Then
            If TextBox64.Text = "" Then
                MessageBox.Show("Please enter a DB Username")
                ConfGen.Close()
                Exit Sub
            Else
                DBUser = TextBox64.Text
                DBPassword = TextBox67.Text
            End If
        End If
        ConfGen.Close()

        Dim ByteDBUser() As Byte
        Dim ByteDBPassword() As Byte
        Dim encDBUser() As Byte
        Dim encDBPassword() As Byte
        Dim userencoding As System.Text.Encoding
        Dim passencoding As System.Text.Encoding
        Dim DBToDecode As String
        Dim dbconnstr As String

        userencoding = System.Text.Encoding.Default
        ByteDBUser = userencoding.GetBytes(DBUser_enc.ToUpper)
        ' New Byte(133) holds 134 bytes; the unused tail decodes as Chr(0), which is stripped
        ' below.
        encDBUser = New Byte(133) {}

        NFuseDecode(ByteDBUser, ByteDBUser.Length, encDBUser)
        DBToDecode = userencoding.GetString(encDBUser)
        ' Decoding runs either way, but its result only replaces DBUser when the registry held a
        ' value.
        If DBUser_enc <> Nothing And DBUser_enc <> "DEFAULT-VALUE" Then
            DBUser = Replace(DBToDecode, Chr(0), "")
        End If

        passencoding = System.Text.Encoding.Default
        ByteDBPassword = passencoding.GetBytes(DBPassword_enc.ToUpper)
        encDBPassword = New Byte(133) {}

        NFuseDecode(ByteDBPassword, ByteDBPassword.Length, encDBPassword)
        DBToDecode = passencoding.GetString(encDBPassword)
        If DBPassword_enc <> "DEFAULT-VALUE" Then
            DBPassword = Replace(DBToDecode, Chr(0), "")
        End If

        'If mysqlserver registry entry is blank then assume MySQL Server is on the same machine as the ConfGen
        If mysqlserver = "" Then
            mysqlserver = "localhost"
        End If

        dbconnstr = "server=" & mysqlserver & ";user id=" & DBUser & ";password=" & DBPassword & ";database=wyseini"

        Dim dbconn As New MySqlConnection(dbconnstr)

        Dim selectcmd As MySqlCommand
        Dim dbreader As MySqlDataReader = Nothing
        Dim result As Boolean

        Dim db_mac As String

        If ListView3.SelectedIndices.Count <= 0 Then
            Exit Sub
        End If
        ' With several rows selected, only the first one is opened, using its text exactly as
        ' listed.
        db_mac = ListView3.SelectedItems(0).Text
        selectcmd = New MySqlCommand("SELECT ini_parameter FROM parameter WHERE mac_address = @mac", dbconn)
        selectcmd.Parameters.AddWithValue("@mac", db_mac)
        Dim conffile As Integer
        Try
            dbconn.Open()

            'Execute the reader
            dbreader = selectcmd.ExecuteReader()
            'Read the wnosini from the database
            result = True
            ' With several matching rows the last one wins; with none, nothing is opened.
            If Not dbreader.HasRows Then
                dbreader.Close()
                dbconn.Close()
                MessageBox.Show("No config found for " & db_mac)
                Exit Sub
            End If
            Do While dbreader.Read
                db_wnos = dbreader.GetString(0)
            Loop
            result = dbreader.NextResult()
            dbreader.Close()
            dbconn.Close()
            conffile = FreeFile()
            ' Output mode replaces any leftover temp file, which is deleted after reading.
            FileOpen(conffile, "c:\wnosini.tmp", OpenMode.Output, OpenAccess.Write, OpenShare.LockWrite)

            Print(conffile, db_wnos)
            PrintLine(conffile)
            FileClose(conffile)

            ' The flag is true only while this wnos_read call runs.
            DB_Read_Config = True
            wnos_read()
            DB_Read_Config = False
            My.Computer.FileSystem.DeleteFile("C:\wnosini.tmp")
            MessageBox.Show("Config of " & db_mac & " successfully opened in ConfGen")
        Catch myerror As Exception
            If dbreader IsNot Nothing Then dbreader.Close()
            dbconn.Close()
            MessageBox.Show("Error: " & myerror.Message)
        End Try

    End Sub

    'Wake on LAN
    Private Sub DB_WOL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB_WOL.Click

        Dim strMAC As String
        Dim strItem As String
        Dim i As Integer
        If ListView3.SelectedIndices.Count > 0 Then
            ' Unlike editing, every selected row is woken, not just the first one.
            For i = 0 To (ListView3.SelectedItems.Count - 1)
                strItem = ListView3.SelectedItems(i).Text
                ' "00:11:22:33:44:55" is passed as "001122334455".
                strMAC = strItem.Replace(":", "")
                WakeOnLAN(strMAC)
            Next
        Else
            Exit Sub
        End If

    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' opendialog is true only during ClearAll, while newconfig stays true through wnos_read.
        opendialog = True
        newconfig = True
        ClearAll()
        opendialog = False
        wnos_read()
        newconfig = False

    End Sub


End Class
