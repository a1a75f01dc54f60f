Imports MySql.Data.MySqlClient

''' <summary>
''' The WTOS editor's device database (DDC lite tab) against the MariaDB on localhost that .ci/run
''' starts, each job from its button; the user name and password that Create DB user stores go to
''' HKLM Software\BelteNex\ConfGen, where the other jobs read them.
''' </summary>
Public Class WTOSDatabaseTests

    Private Const Admin As String = "server=localhost;user id=confgen_admin;password=confgen_admin;"

    Private Shared Function Sql(ByVal query As String) As Object
        Using conn As New MySqlConnection(Admin)
            conn.Open()
            Return New MySqlCommand(query, conn).ExecuteScalar()
        End Using
    End Function

    Private Shared Function Messages(ByVal count As Integer, ByVal job As Button) As List(Of String)
        Modal.Messages.Clear()
        For k As Integer = 1 To count
            Modal.ExpectMessage()
        Next
        job.PerformClick()
        Return New List(Of String)(Modal.Messages)
    End Function

    ''' <summary>An empty editor with a new database wyseini and its user, as a user sets them up.</summary>
    Private Shared Function Ready() As WTOS
        Sql("CREATE DATABASE IF NOT EXISTS wyseini")
        Sql("DROP USER IF EXISTS 'cgdevices'@'%'")
        Dim f As WTOS = WTOSFileTests.Editor()
        f.TabControl1.SelectedTab = f.DDClite
        f.TabControl4.SelectedTab = f.Allgemein
        f.TextBox65.Text = "confgen_admin"
        f.TextBox66.Text = "confgen_admin"
        Assert.Equal({"Database and Table successfully created"}, Messages(1, f.MySQL_DB_Create))
        f.TextBox64.Text = "cgdevices"
        f.TextBox67.Text = "devpass"
        Assert.Equal({"User successfully created"}, Messages(1, f.MySQL_User_Add))
        f.TextBox64.Text = ""
        f.TextBox67.Text = ""
        Return f
    End Function

    Private Shared Sub AddDevice(ByVal f As WTOS, ByVal mac As String, ByVal terminal As String)
        f.TabControl4.SelectedTab = f.Allgemein
        f.TextBox98.Text = terminal
        f.MaskedTextBox1.Text = mac
        Assert.Equal({"Device and Config successfully added"}, Messages(1, f.MySQL_Machine_Add))
    End Sub

    Private Shared Sub Choose(ByVal f As WTOS, ByVal mac As String)
        f.TabControl4.SelectedTab = f.Devices
        For Each item As ListViewItem In f.ListView3.Items
            item.Selected = item.Text = mac
            If item.Selected Then item.Focused = True
        Next
    End Sub

    ''' <summary>Also on a first run, where there is no database to drop yet.</summary>
    <Fact>
    Public Sub CreateDatabaseMakesAnEmptyDeviceTable()
        Dim f As WTOS = Ready()
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM wyseini.parameter"))
        Sql("DROP DATABASE wyseini")
        f.TabControl4.SelectedTab = f.Allgemein
        Dim said As List(Of String) = Messages(2, f.MySQL_DB_Create)
        Assert.StartsWith("Error Deleting The Database: ", said(0))
        Assert.Equal("Database and Table successfully created", said(1))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM wyseini.parameter"))
    End Sub

    <Fact>
    Public Sub AWrongAdminPasswordGivesTheProgramsOwnMessages()
        Dim f As WTOS = WTOSFileTests.Editor()
        f.TabControl1.SelectedTab = f.DDClite
        f.TabControl4.SelectedTab = f.Allgemein
        f.TextBox65.Text = "confgen_admin"
        f.TextBox66.Text = "wrong"
        Dim said As List(Of String) = Messages(4, f.MySQL_DB_Create)
        Assert.StartsWith("Error Deleting The Database: ", said(0))
        Assert.StartsWith("Error Creating The Database: ", said(1))
        Assert.StartsWith("Error Creating The Table: ", said(2))
        Assert.Equal("Database and Table could not be created", said(3))
    End Sub

    <Fact>
    Public Sub CreateUserStoresItEncodedWhereTheOtherJobsReadIt()
        Ready()
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\\BelteNex\\ConfGen")
            Assert.Equal("C6A1C5A0D6BFDCB9CA", k.GetValue("DBUser"))
            Assert.Equal("C1A4D2A2C3B0C3", k.GetValue("DBPassword"))
        End Using
        Using conn As New MySqlConnection("server=localhost;user id=cgdevices;password=devpass;database=wyseini")
            conn.Open()
        End Using
    End Sub

    <Fact>
    Public Sub AddDeviceStoresTheConfigurationAndReplacesAnOlderOne()
        Dim f As WTOS = Ready()
        AddDevice(f, "00:11:22:33:44:55", "first")
        AddDevice(f, "00:11:22:33:44:55", "second")
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM wyseini.parameter"))
        Assert.Contains("TerminalName=second", CStr(Sql("SELECT ini_parameter FROM wyseini.parameter")))
    End Sub

    <Fact>
    Public Sub RefreshListsAndCountsTheDevicesSortedByTheClickedColumn()
        Dim f As WTOS = Ready()
        AddDevice(f, "00:11:22:33:44:BB", "tc-b")
        AddDevice(f, "00:11:22:33:44:AA", "tc-a")
        f.ListView3.Items.Clear()
        f.TabControl4.SelectedTab = f.Devices
        f.DB_Refresh.PerformClick()
        Assert.Equal("2", f.TextBox69.Text)
        GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ListView3, {New ColumnClickEventArgs(0)})
        Assert.Equal({"00:11:22:33:44:AA", "00:11:22:33:44:BB"}, f.ListView3.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
    End Sub

    <Fact>
    Public Sub ShowIniShowsTheSelectedDevicesOwnFile()
        Dim f As WTOS = Ready()
        AddDevice(f, "00:11:22:33:44:01", "tc-one")
        AddDevice(f, "00:11:22:33:44:02", "tc-two")
        f.TabControl4.SelectedTab = f.Devices
        f.DB_Refresh.PerformClick()
        Choose(f, "00:11:22:33:44:02")
        Dim shown As String = Nothing
        Modal.Expect(Of Display_configured_file)(Sub(d)
                                                     shown = d.RichTextBox1.Text
                                                     d.Schliessen.PerformClick()
                                                 End Sub)
        f.DB_Show_ini.PerformClick()
        Assert.Contains("TerminalName=tc-two", shown)
        Assert.DoesNotContain("tc-one", shown)
    End Sub

    <Fact>
    Public Sub EditLoadsTheSelectedDevicesSettingsIntoTheForm()
        Dim f As WTOS = Ready()
        f.TextBox24.Text = "ntp-one"
        AddDevice(f, "00:11:22:33:44:01", "tc-one")
        f.TextBox24.Text = ""
        AddDevice(f, "00:11:22:33:44:02", "tc-two")
        f.TextBox98.Text = ""
        f.TabControl4.SelectedTab = f.Devices
        f.DB_Refresh.PerformClick()
        Choose(f, "00:11:22:33:44:01")
        Assert.Equal({"Config of 00:11:22:33:44:01 successfully opened in ConfGen"}, Messages(1, f.DB_edit_wnos))
        Assert.Equal("tc-one", f.TextBox98.Text)
        Assert.Equal("ntp-one", f.TextBox24.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesOnlyTheSelectedDevices()
        Dim f As WTOS = Ready()
        AddDevice(f, "00:11:22:33:44:01", "tc-one")
        AddDevice(f, "00:11:22:33:44:02", "tc-two")
        f.TabControl4.SelectedTab = f.Devices
        f.DB_Refresh.PerformClick()
        Choose(f, "00:11:22:33:44:01")
        f.DB_Delete.PerformClick()
        Assert.Equal("1", f.TextBox69.Text)
        Assert.Equal("00:11:22:33:44:02", f.ListView3.Items(0).Text)
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM wyseini.parameter"))
    End Sub

    <Fact>
    Public Sub WakeOnLanSendsTheMagicPacketOfTheSelectedDevice()
        Dim f As WTOS = Ready()
        AddDevice(f, "00:1A:2B:3C:4D:5E", "tc-wake")
        f.TabControl4.SelectedTab = f.Devices
        f.DB_Refresh.PerformClick()
        Choose(f, "00:1A:2B:3C:4D:5E")
        Dim packet As Byte() = Netns.Capture(Sub() f.DB_WOL.PerformClick())
        Assert.NotNull(packet)
        Assert.Equal(Netns.MagicPacket("001A2B3C4D5E"), packet.Skip(1).Take(102))
    End Sub
End Class
