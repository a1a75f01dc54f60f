' Handles this form's events: it collects entries from the WTOS_RDP and WTOS_ICA dialogs into list
' views, calls generate(), and manages a MySQL table that maps a device MAC address to its
' configuration text. The list handlers keep ListView1 and ListView2 in step with
' GlobalVar.globalrdpArray and GlobalVar.globalicaArray and their index counters, so rows and
' array entries must be added and removed together. The database handlers share the form fields
' mysqlserver, DBUser and DBPassword and one registry key under HKEY_LOCAL_MACHINE.
' MySQL_User_Add_Click writes encoded credentials to that key. The machine, refresh, delete and
' show handlers read and decode them before connecting, and fall back to the username and password
' text boxes when nothing is stored. Database and table creation has to come first, because the
' later statements all target the database and parameter table it creates.
Imports System
Imports System.IO
Imports System.IO.Directory
Imports System.Text
Imports Microsoft.Win32
Partial Public Class WTOS
    Inherits Form


    ''' <summary>
    ''' Ends the whole application, not just this form; setting DialogResult to Cancel first gives
    ''' any ShowDialog caller a Cancel result.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Application.Exit()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        WTOS_RDP_Dialog()
    End Sub


    ''' <summary>
    ''' Writes the picked colour as three space-separated decimal components in R G B order, e.g.
    ''' (255, 128, 0) becomes "255 128 0"; a cancelled dialog leaves TextBox25 unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim dialogColor As Color = ColorDialog1.Color
            Dim strColor As String = String.Format("{0} {1} {2}", dialogColor.R, dialogColor.G, dialogColor.B)
            TextBox25.Text = strColor

        End If
    End Sub

    ''' <summary>
    ''' The outcome is read from shared state rather than from the dialog's return value: the new
    ''' row comes from GlobalVar.item1 and a cancel from GlobalVar.Cancled.
    ''' </summary>
    Private Sub WTOS_RDP_Dialog()
        Dim Dialog As New WTOS_RDP
        Dim result As DialogResult
        result = Dialog.ShowDialog()
        If result = DialogResult.OK Then
        End If

        If GlobalVar.Cancled = False Then
            ListView1.Items.AddRange(New ListViewItem() {GlobalVar.item1})
        End If
        Dialog = Nothing
        ' Resetting the shared flag makes each later dialog start out as not cancelled; without it
        ' one cancel would block every following add.
        GlobalVar.Cancled = False
    End Sub


    ''' <summary>
    ''' Only the first selected row is removed, even with several selected. The same index is
    ''' removed from GlobalVar.globalrdpArray, which matches only while that array holds one entry
    ''' per row in list order; e.g. removing row 2 drops array element 2 and a counter of 5 becomes
    ''' 4.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If ListView1.SelectedIndices.Count > 0 Then
            Dim selectedIndex As Integer = ListView1.SelectedIndices(0)
            ListView1.Items.RemoveAt(selectedIndex)
            GlobalVar.globalrdpArray.RemoveAt(selectedIndex)
            GlobalVar.wtos_rdp_index -= 1
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        WTOS_ICA_Dialog()
    End Sub

    ''' <summary>
    ''' Same flow as WTOS_RDP_Dialog, with the shared GlobalVar.item1 going into ListView2 instead.
    ''' </summary>
    Private Sub WTOS_ICA_Dialog()
        Dim Dialog As New WTOS_ICA
        Dim result As DialogResult
        result = Dialog.ShowDialog()
        If result = DialogResult.OK Then
        End If

        If GlobalVar.Cancled = False Then
            ListView2.Items.AddRange(New ListViewItem() {GlobalVar.item1})
        End If
        Dialog = Nothing
        GlobalVar.Cancled = False
    End Sub

    ''' <summary>
    ''' Mirror of Button5_Click for ListView2, GlobalVar.globalicaArray and
    ''' GlobalVar.wtos_ica_index; the same one-entry-per-row ordering rule applies.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If ListView2.SelectedIndices.Count > 0 Then
            Dim selectedIndex As Integer = ListView2.SelectedIndices(0)
            ListView2.Items.RemoveAt(selectedIndex)
            GlobalVar.globalicaArray.RemoveAt(selectedIndex)
            GlobalVar.wtos_ica_index -= 1
        End If
    End Sub


    ''' <summary>
    ''' The browser opens at GlobalVar.settings_path; only on OK is the chosen folder stored in
    ''' filepath, so the path is in place before generate() is called.
    ''' </summary>
    Private Sub GenerateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateToolStripMenuItem.Click
        FolderBrowserDialog1.SelectedPath = GlobalVar.settings_path
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            filepath = FolderBrowserDialog1.SelectedPath
            generate()
        End If
    End Sub

    ''' <summary>
    ''' Clears GlobalVar.showsplash before showing the Auswahl form and closing this one.
    ''' </summary>
    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        GlobalVar.showsplash = False
        Auswahl.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same as Button6_Click: the whole application exits.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Calls generate() without asking for a folder first, so whatever filepath already holds is
    ''' used.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        generate()
    End Sub


    ''' <summary>
    ''' Rebuilds the database from scratch: drop, create, then create the parameter table, each in
    ''' its own Try so a failure is reported and the next step still runs. Success needs both
    ''' DBcreate and TBLcreate True; the drop's outcome does not count, so a first run with nothing
    ''' to drop can still succeed.
    ''' </summary>
    Private Sub MySQL_DB_Create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySQL_DB_Create.Click
        ' Only the conn field's connection string is set here; this handler never opens it.
        conn = New MySql.Data.MySqlClient.MySqlConnection
        DBcreate = False
        TBLcreate = False
        mysqlserver = TextBox63.Text
        mysqluser = TextBox65.Text
        ' Blank server and user fields fall back to localhost and root; the password from
        ' TextBox66 is used as is, even when empty.
        If mysqlserver = "" Then
            mysqlserver = "localhost"
        End If
        If mysqluser = "" Then
            mysqluser = "root"
        End If
        conn.ConnectionString = "server=" & mysqlserver & ";" _
                                & "user id=" & mysqluser & ";" _
                                & "password=" & TextBox66.Text & ";" _
                                & "database=wyseini"

        Dim myConnectionString As String
        ' This second connection names the mysql system database, so it can be opened even while
        ' the target database is absent, as it is between the drop and the create.
        myConnectionString = "server=" & mysqlserver & ";" _
                                & "user id=" & mysqluser & ";" _
                                & "password=" & TextBox66.Text & ";" _
                                & "database=mysql"
        Dim conn1 As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(myConnectionString)
        Dim query1 As String = "DROP DATABASE wyseini"
        Dim command1 As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(query1)
        ' If the drop fails, e.g. because the database does not exist yet, the message is shown
        ' and creation still goes ahead.
        Try
            ' assign command to connection
            command1.Connection = conn1
            ' open connection
            conn1.Open()
            'execute command
            command1.ExecuteNonQuery()
            ' close connection
            command1.Connection.Close()
        Catch ex As Exception
            conn1.Close()
            MessageBox.Show("Error Deleting The Database: " & ex.Message)
        End Try

        Dim query As String = "CREATE DATABASE wyseini"
        Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(query)
        Try
            ' assign command to connection
            command.Connection = conn1
            ' open connection
            conn1.Open()
            'execute command
            command.ExecuteNonQuery()
            ' close connection
            command.Connection.Close()
            DBcreate = True
        Catch ex As Exception
            MessageBox.Show("Error Creating The Database: " & ex.Message)
        End Try
        Try
            ' The table name is qualified because conn1's default database is mysql. The table has
            ' no key, so it does not reject duplicate MAC addresses by itself.
            Dim query2 As String = "CREATE TABLE wyseini.parameter (mac_address TEXT NOT NULL ,ini_parameter LONGTEXT NOT NULL)"
            Dim command2 As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(query2)
            myConnectionString = "server=" & mysqlserver & ";" _
                               & "user id=" & mysqluser & ";" _
                               & "password=" & ";" _
                               & "database=wyseini"
            ' conn1 was closed at the end of the previous step, so it can be opened again here.
            command2.Connection = conn1
            ' open connection
            conn1.Open()
            'execute command
            command2.ExecuteNonQuery()
            ' close connection
            command2.Connection.Close()
            TBLcreate = True
        Catch ex As Exception
            MessageBox.Show("Error Creating The Table: " & ex.Message)
        End Try
        If DBcreate And TBLcreate Then
            MessageBox.Show("Database and Table successfully created")
        Else : MessageBox.Show("Database and Table could not be created")
        End If
    End Sub

    ''' <summary>
    ''' Creates a MySQL account allowed from any host ('%') with full rights on the database, then
    ''' stores its name and password, encoded, in the registry. The connection uses the admin login
    ''' from TextBox65/TextBox66; the new account comes from TextBox64 and TextBox67.
    ''' </summary>
    Private Sub MySQL_User_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySQL_User_Add.Click
        USRcreate = False
        mysqlserver = TextBox63.Text
        mysqluser = TextBox65.Text
        If mysqlserver = "" Then
            mysqlserver = "localhost"
        End If
        If mysqluser = "" Then
            mysqluser = "root"
        End If
        Try
            Dim myConnectionString As String
            myConnectionString = "server=" & mysqlserver & ";" _
                                & "user id=" & mysqluser & ";" _
                                & "password=" & TextBox66.Text & ";" _
                                & "database=wyseini"
            Dim conn1 As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(myConnectionString)

            ' EscapeString escapes quotes and backslashes so the name and password can sit inside
            ' the quoted literals of CREATE USER and GRANT.
            Dim query1 As String = "CREATE USER '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(TextBox64.Text) & "'@'%' IDENTIFIED BY '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(TextBox67.Text) & "'"
            Dim query2 As String = "GRANT ALL PRIVILEGES ON wyseini.* TO '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(TextBox64.Text) & "'@'%' IDENTIFIED BY '" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(TextBox67.Text) & "' WITH GRANT OPTION MAX_QUERIES_PER_HOUR 0 MAX_CONNECTIONS_PER_HOUR 0 MAX_UPDATES_PER_HOUR 0 MAX_USER_CONNECTIONS 0 ;"
            ' The two statements run in order on one connection, opened and closed for each; if
            ' CREATE USER throws, the GRANT is never tried.
            Dim command1 As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(query1)
            Dim command2 As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(query2)
            ' assign command to connection
            command1.Connection = conn1
            ' open connection
            conn1.Open()
            'execute command
            command1.ExecuteNonQuery()
            ' close connection
            command1.Connection.Close()
            ' assign command to connection
            command2.Connection = conn1
            ' open connection
            conn1.Open()
            'execute command
            command2.ExecuteNonQuery()
            ' close connection
            command2.Connection.Close()

            ' ASCIIEncoding.Default resolves to the inherited Encoding.Default, the system's
            ' default code page, not ASCII; the decoding handlers use the same encoding to turn
            ' bytes back into text.
            Dim NFuseEnc As Encoding = ASCIIEncoding.Default
            Dim encoded As Byte() = NFuseEnc.GetBytes(TextBox64.Text)
            ' output(133) gives 134 bytes. Bytes NFuseEncode leaves untouched stay zero, and
            ' GetString turns them into Chr(0) characters that the next lines strip.
            Dim output(133) As Byte
            NFuseEncode(encoded, encoded.Length, output)
            DBUser = NFuseEnc.GetString(output)
            DBUser = Replace(DBUser, Chr(0), "")

            Dim encoded1 As Byte() = NFuseEnc.GetBytes(TextBox67.Text)
            Dim output1(133) As Byte
            NFuseEncode(encoded1, encoded1.Length, output1)
            DBPassword = NFuseEnc.GetString(output1)
            DBPassword = Replace(DBPassword, Chr(0), "")

            Dim addusr As RegistryKey

            ' Writing under HKEY_LOCAL_MACHINE needs matching rights. An exception here reaches
            ' the Catch and reports the user as not created, even though the database statements
            ' above have already run.
            addusr = Registry.LocalMachine.OpenSubKey("Software\\BelteNex\\ConfGen", True)
            If addusr Is Nothing Then
                addusr = Registry.LocalMachine.CreateSubKey("Software\\BelteNex\\ConfGen")
            End If
            ' Written as "DBUser", the name that the other handlers read back (Mono's registry
            ' tells names apart by case).
            addusr.SetValue("DBUser", DBUser)
            addusr.SetValue("DBPassword", DBPassword)

            ' After this read-back, DBUser and DBPassword hold the encoded strings, not the plain
            ' ones, when the handler ends.
            DBUser = addusr.GetValue("DBUser", "DEFAULT-VALUE").ToString()
            DBPassword = addusr.GetValue("DBPassword", "DEFAULT-VALUE").ToString()

            addusr.Close()
            USRcreate = True
        Catch ex As Exception
            MessageBox.Show("Error Creating The User: " & ex.Message)
        End Try
        If USRcreate Then
            MessageBox.Show("User successfully created")
        Else : MessageBox.Show("User could not be created")
        End If
    End Sub

    ''' <summary>
    ''' Generates the configuration for the MAC in MaskedTextBox1 and stores it in the parameter
    ''' table, replacing any earlier row for that MAC. Credentials come from the registry values
    ''' written by MySQL_User_Add_Click and are decoded here.
    ''' </summary>
    Private Sub MySQL_Machine_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySQL_Machine_Add.Click
        Dim addmac As RegistryKey
        addmac = Registry.LocalMachine.OpenSubKey("Software\\BelteNex\\ConfGen", True)
        If addmac Is Nothing Then
            addmac = Registry.LocalMachine.CreateSubKey("Software\\BelteNex\\ConfGen")
        End If
        ' GetValue returns the sentinel "DEFAULT-VALUE" when a value is missing, and the checks
        ' below treat that as not stored.
        DBUser_enc = addmac.GetValue("DBUser", "DEFAULT-VALUE").ToString()
        DBPassword_enc = addmac.GetValue("DBPassword", "DEFAULT-VALUE").ToString()
        ' In VB an empty string compares equal to vbNullString, so an empty stored value also
        ' falls back to the text boxes. With both empty the handler stops after the message.
        If DBUser_enc = vbNullString Or DBUser_enc = "DEFAULT-VALUE" Then
            If TextBox64.Text = "" Then
                MessageBox.Show("Please enter a DB Username")
                addmac.Close()
                Exit Sub
            Else
                ' The password from TextBox67 survives only if no DBPassword value is stored
                ' either, because the password check below replaces it whenever the stored value
                ' is not the sentinel.
                DBUser = TextBox64.Text
                DBPassword = TextBox67.Text
            End If
        End If
        addmac.Close()

        Dim NFuseDec As Encoding = ASCIIEncoding.Default
        ' The stored text is upper-cased before decoding. The decode also runs when the fallback
        ' above applied; the guard below then keeps its result out of DBUser.
        Dim decoded_password As Byte() = NFuseDec.GetBytes(DBUser_enc.ToUpper)
        Dim outputp(133) As Byte
        NFuseDecode(decoded_password, decoded_password.Length, outputp)
        Dim strp As String = NFuseDec.GetString(outputp)
        If DBUser_enc <> vbNullString And DBUser_enc <> "DEFAULT-VALUE" Then
            DBUser = Replace(strp, Chr(0), "")
        End If

        Dim NFuseDec1 As Encoding = ASCIIEncoding.Default
        Dim decoded_password1 As Byte() = NFuseDec1.GetBytes(DBPassword_enc.ToUpper)

        Dim outputp1(133) As Byte
        NFuseDecode(decoded_password1, decoded_password1.Length, outputp1)
        Dim strp1 As String = NFuseDec1.GetString(outputp1)
        ' Unlike the user check, this one tests only the sentinel, so a stored empty password
        ' still replaces DBPassword with the stripped decode result.
        If DBPassword_enc <> "DEFAULT-VALUE" Then
            DBPassword = Replace(strp1, Chr(0), "")
        End If

        mysqlserver = TextBox63.Text
        If mysqlserver = "" Then
            mysqlserver = "localhost"
        End If
        ' These flags are raised only for the duration of generate(), and the next step reads
        ' c:\wnostemp.ini, so that file must exist once generate() returns. DevCreate is then
        ' reused as the success flag of the insert.
        displayconf = True
        GlobalVar.displaywnos = True
        DevCreate = True
        generate()
        DevCreate = False
        'Get the wnos.ini in readable format
        Dim sr As New StreamReader("c:\wnostemp.ini")
        Dim dbwnos As String
        dbwnos = sr.ReadToEnd()
        sr.Close()
        'Try To delete the device and probaly add it

        Dim myConnectionString As String = "server=" & mysqlserver & ";" _
            & "user id=" & DBUser & ";" _
            & "password=" & DBPassword & ";" _
                & "database=wyseini"
        Dim conn1 As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(myConnectionString)
        ' Delete followed by insert with the same MAC acts as a replace: if both succeed, the
        ' table holds one row for this device. A failed delete is reported, but the insert is
        ' still tried.
        Dim query2 As String = "DELETE FROM parameter WHERE parameter.mac_address = @mac"
        Dim command2 As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(query2)
        ' The MAC goes in as a parameter, so its text is passed as data rather than pasted into
        ' the SQL.
        command2.Parameters.AddWithValue("@mac", MaskedTextBox1.Text)
        Try
            ' assign command to connection
            command2.Connection = conn1
            ' open connection
            conn1.Open()
            'execute command
            command2.ExecuteNonQuery()
            ' close connection
            command2.Connection.Close()
        Catch ex As Exception
            MessageBox.Show("Device could not be deleted: " & ex.Message)
        End Try

        Dim myConnection As String = "INSERT INTO parameter (mac_address, ini_parameter) VALUES (@mac, @ini)"
        Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(myConnection)
        command.Parameters.AddWithValue("@mac", MaskedTextBox1.Text)
        command.Parameters.AddWithValue("@ini", dbwnos)
        Try
            ' assign command to connection
            command.Connection = conn1
            ' open connection
            conn1.Open()
            'execute command
            command.ExecuteNonQuery()
            ' close connection
            command.Connection.Close()
            DevCreate = True
        Catch ex As Exception
            MessageBox.Show("Error Adding Device And Config: " & ex.Message)
        End Try
        ' DevCreate is True only if the insert succeeded; only then is the counter raised and a
        ' checked row added, with the MAC as both its text and first subitem.
        If DevCreate Then
            device_index = device_index + 1
            MessageBox.Show("Device and Config successfully added")
            GlobalVar.devicelist = New System.Windows.Forms.ListViewItem(MaskedTextBox1.Text)
            GlobalVar.devicelist.Checked = True
            GlobalVar.devicelist.SubItems.Add(MaskedTextBox1.Text)
            ListView3.Items.AddRange(New ListViewItem() {GlobalVar.devicelist})

        End If
        ' The temporary file is deleted whether or not the insert worked, and the display flags
        ' are cleared so later generate() calls run without them.
        My.Computer.FileSystem.DeleteFile("C:\wnostemp.ini")
        displayconf = False
        GlobalVar.displaywnos = False

    End Sub

    ''' <summary>
    ''' Assigning a new comparer makes the ListView sort at once by the clicked column;
    ''' ListViewItemComparer decides the order.
    ''' </summary>
    Private Sub Column_Changed(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView3.ColumnClick
        ListView3.ListViewItemSorter = New ListViewItemComparer(e.Column)
    End Sub

    ''' <summary>
    ''' Reloads ListView3 from the parameter table. Credentials are resolved as in
    ''' MySQL_Machine_Add_Click, the list and device_index are reset, and one checked row is added
    ''' per table row. If the query fails, the list stays empty and TextBox69 keeps its old count.
    ''' </summary>
    Private Sub DB_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB_Refresh.Click
        Dim regcmd As MySql.Data.MySqlClient.MySqlCommand
        Dim addmac As RegistryKey
        addmac = Registry.LocalMachine.OpenSubKey("Software\\BelteNex\\ConfGen", True)
        If addmac Is Nothing Then
            addmac = Registry.LocalMachine.CreateSubKey("Software\\BelteNex\\ConfGen")
        End If
        DBUser_enc = addmac.GetValue("DBUser", "DEFAULT-VALUE").ToString()
        DBPassword_enc = addmac.GetValue("DBPassword", "DEFAULT-VALUE").ToString()
        If DBUser_enc = vbNullString Or DBUser_enc = "DEFAULT-VALUE" Then
            If TextBox64.Text = "" Then
                MessageBox.Show("Please enter a DB Username")
                addmac.Close()
                Exit Sub
            Else
                DBUser = TextBox64.Text
                DBPassword = TextBox67.Text
            End If
        End If
        addmac.Close()

        Dim NFuseDec As Encoding = ASCIIEncoding.Default
        Dim decoded_password As Byte() = NFuseDec.GetBytes(DBUser_enc.ToUpper)
        Dim outputp(133) As Byte
        NFuseDecode(decoded_password, decoded_password.Length, outputp)
        Dim strp As String = NFuseDec.GetString(outputp)
        If DBUser_enc <> vbNullString And DBUser_enc <> "DEFAULT-VALUE" Then
            DBUser = Replace(strp, Chr(0), "")
        End If

        Dim NFuseDec1 As Encoding = ASCIIEncoding.Default
        Dim decoded_password1 As Byte() = NFuseDec1.GetBytes(DBPassword_enc.ToUpper)

        Dim outputp1(133) As Byte
        NFuseDecode(decoded_password1, decoded_password1.Length, outputp1)
        Dim strp1 As String = NFuseDec1.GetString(outputp1)
        If DBPassword_enc <> "DEFAULT-VALUE" Then
            DBPassword = Replace(strp1, Chr(0), "")
        End If
        ListView3.Items.Clear()
        device_index = 0

        mysqlserver = TextBox63.Text
        If mysqlserver = "" Then
            mysqlserver = "localhost"
        End If

        ' Connection String.
        Dim strConnection As [String] = "server=" & mysqlserver & ";" _
                    & "user id=" & DBUser & ";" _
                    & "password=" & DBPassword & ";" _
                    & "database=wyseini"
        ' Create Connection.
        Dim myConnection As New MySql.Data.MySqlClient.MySqlConnection(strConnection)
        ' Create Command.
        regcmd = New MySql.Data.MySqlClient.MySqlCommand("SELECT mac_address, ini_parameter FROM parameter;", myConnection)
        ' Only the MAC column (index 0) is shown; e.g. three rows in the table give device_index 3
        ' and "3" in TextBox69.
        Try
            ' open connection
            myConnection.Open()

            'execute command and use datareader to display information
            Dim myReader As MySql.Data.MySqlClient.MySqlDataReader = regcmd.ExecuteReader()
            Dim moreData As Boolean = True

            While myReader.Read
                device_index = device_index + 1
                GlobalVar.item1 = New System.Windows.Forms.ListViewItem(myReader.GetString(0))
                GlobalVar.item1.Checked = True
                ListView3.Items.AddRange(New ListViewItem() {GlobalVar.item1})

            End While
            moreData = myReader.NextResult()
            myReader.Close()
            myConnection.Close()
            TextBox69.Text = CStr(device_index)
        Catch ex As Exception
            myConnection.Close()
            MessageBox.Show("Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes every selected device row from the table, then reloads the list as DB_Refresh_Click
    ''' does, so the list and TextBox69 match the table after the deletions.
    ''' </summary>
    Private Sub DB_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB_Delete.Click
        Dim regcmd As MySql.Data.MySqlClient.MySqlCommand
        Dim addmac As RegistryKey
        addmac = Registry.LocalMachine.OpenSubKey("Software\\BelteNex\\ConfGen", True)
        If addmac Is Nothing Then
            addmac = Registry.LocalMachine.CreateSubKey("Software\\BelteNex\\ConfGen")
        End If
        DBUser_enc = addmac.GetValue("DBUser", "DEFAULT-VALUE").ToString()
        DBPassword_enc = addmac.GetValue("DBPassword", "DEFAULT-VALUE").ToString()
        If DBUser_enc = vbNullString Or DBUser_enc = "DEFAULT-VALUE" Then
            If TextBox64.Text = "" Then
                MessageBox.Show("Please enter a DB Username")
                addmac.Close()
                Exit Sub
            Else
                DBUser = TextBox64.Text
                DBPassword = TextBox67.Text
            End If
        End If
        addmac.Close()

        Dim NFuseDec As Encoding = ASCIIEncoding.Default
        Dim decoded_password As Byte() = NFuseDec.GetBytes(DBUser_enc.ToUpper)
        Dim outputp(133) As Byte
        NFuseDecode(decoded_password, decoded_password.Length, outputp)
        Dim strp As String = NFuseDec.GetString(outputp)
        If DBUser_enc <> vbNullString And DBUser_enc <> "DEFAULT-VALUE" Then
            DBUser = Replace(strp, Chr(0), "")
        End If

        Dim NFuseDec1 As Encoding = ASCIIEncoding.Default
        Dim decoded_password1 As Byte() = NFuseDec1.GetBytes(DBPassword_enc.ToUpper)

        Dim outputp1(133) As Byte
        NFuseDecode(decoded_password1, decoded_password1.Length, outputp1)
        Dim strp1 As String = NFuseDec1.GetString(outputp1)
        If DBPassword_enc <> "DEFAULT-VALUE" Then
            DBPassword = Replace(strp1, Chr(0), "")
        End If
        mysqlserver = TextBox63.Text
        If mysqlserver = "" Then
            mysqlserver = "localhost"
        End If

        ' Connection String.
        Dim strConnection As [String] = "server=" & mysqlserver & ";" _
                    & "user id=" & DBUser & ";" _
                    & "password=" & DBPassword & ";" _
                    & "database=wyseini"
        ' Create Connection.
        Dim myConnection As New MySql.Data.MySqlClient.MySqlConnection(strConnection)
        If ListView3.SelectedIndices.Count > 0 Then

            ' Each selected MAC gets its own DELETE and its own open and close of the shared
            ' connection; an error on one item is shown and the loop moves on to the next.
            For i As Integer = 0 To ListView3.SelectedItems.Count - 1 Step 1
                Dim selected As String = ListView3.SelectedItems(i).Text
                ' CONVERT(... USING utf8) compares the stored MAC as utf8 text against the
                ' parameter, so every row carrying that MAC text is removed.
                Dim myConnectionString As String = "DELETE FROM parameter WHERE CONVERT( mac_address USING utf8 ) = @mac "
                Dim command As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(myConnectionString)
                command.Parameters.AddWithValue("@mac", selected)
                Try
                    ' assign command to connection
                    command.Connection = myConnection
                    ' open connection
                    myConnection.Open()
                    'execute command
                    command.ExecuteNonQuery()
                    ' close connection
                    command.Connection.Close()
                Catch ex As Exception
                    myConnection.Close()
                    MessageBox.Show("Error: " & ex.Message)
                End Try
            Next
        End If

        ListView3.Items.Clear()
        device_index = 0

        ' The connection was already built from the earlier value, so this assignment does not
        ' change which server the reload below uses.
        mysqlserver = TextBox63.Text

        ' Create Command.
        regcmd = New MySql.Data.MySqlClient.MySqlCommand("SELECT mac_address, ini_parameter FROM parameter;", myConnection)
        ' myConnection was closed after the last delete, so it can be opened again for the reload.
        Try
            ' open connection
            myConnection.Open()

            'execute command and use datareader to display information
            Dim myReader As MySql.Data.MySqlClient.MySqlDataReader = regcmd.ExecuteReader()
            Dim moreData As Boolean = True

            While myReader.Read
                device_index = device_index + 1
                GlobalVar.item1 = New System.Windows.Forms.ListViewItem(myReader.GetString(0))
                GlobalVar.item1.Checked = True
                ListView3.Items.AddRange(New ListViewItem() {GlobalVar.item1})

            End While
            moreData = myReader.NextResult()
            myReader.Close()
            myConnection.Close()
            TextBox69.Text = CStr(device_index)
        Catch ex As Exception
            myConnection.Close()
            MessageBox.Show("Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' For each selected MAC, fetches its stored configuration text and shows it in a
    ''' Display_configured_file dialog; with several rows selected, the modal dialogs open one after
    ''' another.
    ''' </summary>
    Private Sub DB_Show_ini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DB_Show_ini.Click
        Dim regcmd As MySql.Data.MySqlClient.MySqlCommand
        Dim addmac As RegistryKey
        addmac = Registry.LocalMachine.OpenSubKey("Software\\BelteNex\\ConfGen", True)
        If addmac Is Nothing Then
            addmac = Registry.LocalMachine.CreateSubKey("Software\\BelteNex\\ConfGen")
        End If
        DBUser_enc = addmac.GetValue("DBUser", "DEFAULT-VALUE").ToString()
        DBPassword_enc = addmac.GetValue("DBPassword", "DEFAULT-VALUE").ToString()
        If DBUser_enc = vbNullString Or DBUser_enc = "DEFAULT-VALUE" Then
            If TextBox64.Text = "" Then
                MessageBox.Show("Please enter a DB Username")
                addmac.Close()
                Exit Sub
            Else
                DBUser = TextBox64.Text
                DBPassword = TextBox67.Text
            End If
        End If
        addmac.Close()

        Dim NFuseDec As Encoding = ASCIIEncoding.Default
        Dim decoded_password As Byte() = NFuseDec.GetBytes(DBUser_enc.ToUpper)
        Dim outputp(133) As Byte
        NFuseDecode(decoded_password, decoded_password.Length, outputp)
        Dim strp As String = NFuseDec.GetString(outputp)
        If DBUser_enc <> vbNullString And DBUser_enc <> "DEFAULT-VALUE" Then
            DBUser = Replace(strp, Chr(0), "")
        End If

        Dim NFuseDec1 As Encoding = ASCIIEncoding.Default
        Dim decoded_password1 As Byte() = NFuseDec1.GetBytes(DBPassword_enc.ToUpper)

        Dim outputp1(133) As Byte
        NFuseDecode(decoded_password1, decoded_password1.Length, outputp1)
        Dim strp1 As String = NFuseDec1.GetString(outputp1)
        If DBPassword_enc <> "DEFAULT-VALUE" Then
            DBPassword = Replace(strp1, Chr(0), "")
        End If

        mysqlserver = TextBox63.Text
        If mysqlserver = "" Then
            mysqlserver = "localhost"
        End If
        ' Connection String.
        Dim strConnection As [String] = "server=" & mysqlserver & ";" _
                    & "user id=" & DBUser & ";" _
                    & "password=" & DBPassword & ";" _
                    & "database=wyseini"
        ' Create Connection.
        Dim myConnection As New MySql.Data.MySqlClient.MySqlConnection(strConnection)
        If ListView3.SelectedIndices.Count > 0 Then

            For i As Integer = 0 To ListView3.SelectedItems.Count - 1 Step 1
                Dim selected As String = ListView3.SelectedItems(i).Text
                ' Create Command.
                regcmd = New MySql.Data.MySqlClient.MySqlCommand("SELECT ini_parameter FROM parameter WHERE mac_address = @mac ", myConnection)
                regcmd.Parameters.AddWithValue("@mac", selected)
                ' Cleared for each item, so a failed or empty query shows an empty dialog instead
                ' of the previous device's text.
                db_wnos = ""
                Try
                    ' open connection
                    myConnection.Open()

                    'execute command and use datareader to display information
                    Dim myReader As MySql.Data.MySqlClient.MySqlDataReader = regcmd.ExecuteReader()
                    Dim moreData As Boolean = True

                    ' If several rows match, the last one wins. If none match, db_wnos stays
                    ' empty.
                    While myReader.Read
                        db_wnos = myReader.GetString(0)

                    End While
                    moreData = myReader.NextResult()
                    myReader.Close()
                    myConnection.Close()
                Catch ex As Exception
                    myConnection.Close()
                    MessageBox.Show("Error: " & ex.Message)
                End Try

                ' The dialog is shown even after an error, with whatever db_wnos holds at that
                ' point.
                Dim Dialog As New Display_configured_file(db_wnos)
                Dim result As DialogResult
                result = Dialog.ShowDialog()
                If result = DialogResult.OK Then
                End If
            Next
        End If
    End Sub


End Class
