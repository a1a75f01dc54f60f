Imports System.Windows.Forms

Partial Public Class Linuxv7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each value handler copies the control's text into the field named after the key that
    ''' LinuxV7_Read fills the same control from, so a value typed in and a value read from a file
    ''' end up in the same field.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ethernetspeed = ComboBox2.Text
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        httpbrowsing = ComboBox4.Text
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        channel = ComboBox5.Text
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        wepkey = ComboBox6.Text
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        mode = ComboBox7.Text
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        icabrowsing = ComboBox8.Text
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        desktopcolordepth = ComboBox11.Text
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        timeformat = ComboBox13.Text
    End Sub

    ''' <summary>
    ''' The area decides which region box is shown: every region and city box is hidden first,
    ''' then the one that LinuxV7_Read fills for this area is shown. Region and city are cleared,
    ''' so a region of the area chosen before is not written with the new area.
    ''' </summary>
    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        For Each box As ComboBox In New ComboBox() {ComboBox10, ComboBox15, ComboBox12, ComboBox16, ComboBox17, ComboBox18, ComboBox25, ComboBox52, ComboBox45, ComboBox53, ComboBox40, ComboBox31, ComboBox54, ComboBox55, ComboBox27, ComboBox26, ComboBox48, ComboBox49, ComboBox50, ComboBox51}
            box.Visible = False
        Next
        TimeZoneRegion = ""
        TimeZoneCity = ""
        Select Case ComboBox14.Text
            Case "Africa"
                ComboBox10.Visible = True
            Case "America"
                ComboBox15.Visible = True
            Case "Antarctica"
                ComboBox12.Visible = True
            Case "Arctic"
                ComboBox16.Visible = True
            Case "Asia"
                ComboBox17.Visible = True
            Case "Atlantic"
                ComboBox18.Visible = True
            Case "Australia"
                ComboBox25.Visible = True
            Case "Brazil"
                ComboBox52.Visible = True
            Case "Canada"
                ComboBox45.Visible = True
            Case "Chile"
                ComboBox53.Visible = True
            Case "Europe"
                ComboBox40.Visible = True
            Case "Indian"
                ComboBox31.Visible = True
            Case "Mexico"
                ComboBox54.Visible = True
            Case "Mideast"
                ComboBox55.Visible = True
            Case "Pacific"
                ComboBox27.Visible = True
            Case "US"
                ComboBox26.Visible = True
        End Select
        TimeZone = ComboBox14.Text
    End Sub

    ''' <summary>
    ''' One handler for the sixteen region boxes: only the visible one belongs to the chosen area.
    ''' </summary>
    Private Sub TimeZoneRegion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged, ComboBox12.SelectedIndexChanged, ComboBox16.SelectedIndexChanged, ComboBox17.SelectedIndexChanged, ComboBox18.SelectedIndexChanged, ComboBox25.SelectedIndexChanged, ComboBox52.SelectedIndexChanged, ComboBox45.SelectedIndexChanged, ComboBox53.SelectedIndexChanged, ComboBox40.SelectedIndexChanged, ComboBox31.SelectedIndexChanged, ComboBox54.SelectedIndexChanged, ComboBox55.SelectedIndexChanged, ComboBox27.SelectedIndexChanged, ComboBox26.SelectedIndexChanged
        TimeZoneRegion = CType(sender, ComboBox).Text
    End Sub

    ''' <summary>
    ''' America has four regions with cities of their own (ComboBox48 to ComboBox51); the matching
    ''' city box is shown, the others are hidden.
    ''' </summary>
    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        ComboBox48.Visible = (ComboBox15.Text = "Argentina")
        ComboBox49.Visible = (ComboBox15.Text = "Indiana")
        ComboBox50.Visible = (ComboBox15.Text = "Kentucky")
        ComboBox51.Visible = (ComboBox15.Text = "North_Dakota")
        TimeZoneCity = ""
        TimeZoneRegion = ComboBox15.Text
    End Sub

    Private Sub TimeZoneCity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox48.SelectedIndexChanged, ComboBox49.SelectedIndexChanged, ComboBox50.SelectedIndexChanged, ComboBox51.SelectedIndexChanged
        TimeZoneCity = CType(sender, ComboBox).Text
    End Sub

    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox19.SelectedIndexChanged
        ' A COM device choice fills an empty port with "COM1" while newconfig is False.
        If newconfig = False Then
            If ComboBox20.Text = "" Then
                ComboBox20.Text = "COM1"
            End If
        End If
        icacomdevice = ComboBox19.Text
    End Sub

    Private Sub ComboBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox20.SelectedIndexChanged
        icacomport = ComboBox20.Text
    End Sub

    Private Sub ComboBox21_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox21.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox23.Text = "" Then
                ComboBox23.Text = "B"
            End If
            If ComboBox22.Text = "" Then
                ComboBox22.Text = "disk"
            End If
        End If
        icareadwrite = ComboBox21.Text
    End Sub

    Private Sub ComboBox22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox22.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox23.Text = "" Then
                ComboBox23.Text = "B"
            End If
        End If
        icadevice = ComboBox22.Text
    End Sub

    Private Sub ComboBox23_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox23.SelectedIndexChanged
        icadrives = ComboBox23.Text
    End Sub

    ''' <summary>
    ''' Typing a base directory fills empty drive, device and access boxes with "B", "disk" and
    ''' "rw", so a mapped drive entry is complete while newconfig is False.
    ''' </summary>
    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        If newconfig = False Then
            If ComboBox23.Text = "" Then
                ComboBox23.Text = "B"
            End If
            If ComboBox22.Text = "" Then
                ComboBox22.Text = "disk"
            End If
            If ComboBox21.Text = "" Then
                ComboBox21.Text = "rw"
            End If
        End If
        icabasedir = TextBox21.Text
    End Sub

    Private Sub ComboBox28_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox28.SelectedIndexChanged
        keyboard = ComboBox28.Text
    End Sub

    Private Sub ComboBox29_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox29.SelectedIndexChanged
        Language = ComboBox29.Text
    End Sub

    Private Sub ComboBox30_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox30.SelectedIndexChanged
        printerport = ComboBox30.Text
    End Sub

    Private Sub ComboBox32_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox32.SelectedIndexChanged
        desk_layout = ComboBox32.Text
    End Sub

    Private Sub ComboBox33_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox33.SelectedIndexChanged
        privilege = ComboBox33.Text
    End Sub

    Private Sub ComboBox34_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox34.SelectedIndexChanged
        serial = ComboBox34.Text
    End Sub

    ''' <summary>
    ''' The serial default chain as in ComboBox38 and ComboBox39: each later serial box fills the
    ''' empty boxes before it while newconfig is False.
    ''' </summary>
    Private Sub ComboBox35_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox35.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
        End If
        baud = ComboBox35.Text
    End Sub

    Private Sub ComboBox36_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox36.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
            If ComboBox35.Text = "" Then
                ComboBox35.Text = "9600"
            End If
        End If
        parity = ComboBox36.Text
    End Sub

    Private Sub ComboBox37_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox37.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
            If ComboBox35.Text = "" Then
                ComboBox35.Text = "9600"
            End If
            If ComboBox36.Text = "" Then
                ComboBox36.Text = "None"
            End If
        End If
        ser_stop = ComboBox37.Text
    End Sub

    Private Sub ComboBox41_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox41.SelectedIndexChanged
        mousespeed = ComboBox41.Text
    End Sub

    Private Sub ComboBox42_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox42.SelectedIndexChanged
        mouseswap = ComboBox42.Text
    End Sub

    Private Sub ComboBox43_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox43.SelectedIndexChanged
        repeatdelay = ComboBox43.Text
    End Sub

    Private Sub ComboBox44_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox44.SelectedIndexChanged
        repeatrate = ComboBox44.Text
    End Sub

    Private Sub ComboBox47_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox47.SelectedIndexChanged
        signon = ComboBox47.Text
    End Sub

    Private Sub ComboBox79_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox79.SelectedIndexChanged
        wirelessdevice = ComboBox79.Text
    End Sub

    Private Sub ComboBox156_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox156.SelectedIndexChanged
        desktopmode = ComboBox156.Text
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        beepvolume = NumericUpDown1.Value
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        fileserver = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        rootpath = TextBox2.Text
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        WDM = TextBox3.Text
    End Sub

    ''' <summary>
    ''' Only one of the two server fields may hold a value, as in the Linux editor: text in one
    ''' empties the other and tells the user. The flag keeps the nested handler, raised by the
    ''' clearing, from emptying this box in turn.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        mpserver = TextBox4.Text
        If TextBox13.Text <> "" And linux_ica_browser = False Then
            linux_ica_browser = True
            pnliteserver = ""
            TextBox13.Text = ""
            MessageBox.Show("You can only configure either PNliteServer or Metaframeserver")
        End If
        linux_ica_browser = False
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        pnliteserver = TextBox13.Text
        If TextBox4.Text <> "" And linux_ica_browser = False Then
            linux_ica_browser = True
            mpserver = ""
            TextBox4.Text = ""
            MessageBox.Show("You can only configure either PNliteServer or Metaframeserver")
        End If
        linux_ica_browser = False
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        xfontserver = TextBox5.Text
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        homepage = TextBox7.Text
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        addtoetc = TextBox8.Text
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        overscrolling = TextBox11.Text
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        ssid = TextBox14.Text
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        shutdowncounter = TextBox15.Text
    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        wepkey4 = TextBox16.Text
    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        wepkey3 = TextBox17.Text
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        wepkey2 = TextBox18.Text
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        wepkey1 = TextBox19.Text
    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        bootsplashscreen = TextBox22.Text
    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        lpdprintername = TextBox23.Text
    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        timeserver = TextBox24.Text
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        lpdhosts = TextBox27.Text
    End Sub

    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        lpdqueue = TextBox28.Text
    End Sub

    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        lpdprinterid = TextBox29.Text
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        printerid = TextBox31.Text
    End Sub

    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged
        printername = TextBox32.Text
    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged
        desktop = TextBox35.Text
    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        vncpwd = TextBox36.Text
    End Sub

    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.TextChanged
        defaultpassword = TextBox37.Text
    End Sub

    Private Sub TextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.TextChanged
        defaultuser = TextBox38.Text
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        MTUsize = TextBox51.Text
    End Sub

    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        smbhost = TextBox52.Text
    End Sub

    Private Sub TextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged
        smbsharename = TextBox53.Text
    End Sub

    Private Sub TextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        smbuser = TextBox54.Text
    End Sub

    Private Sub TextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        smbpassword = TextBox55.Text
    End Sub

    Private Sub TextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        smbdomain = TextBox56.Text
    End Sub

    Private Sub TextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        smbprintername = TextBox57.Text
    End Sub

    Private Sub TextBox202_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox202.TextChanged
        jdprinterid = TextBox202.Text
    End Sub

    Private Sub TextBox203_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox203.TextChanged
        jdname = TextBox203.Text
    End Sub

    Private Sub TextBox204_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox204.TextChanged
        jdhost = TextBox204.Text
    End Sub

    '*************************************************** Sessions ***************************************************
    ''' <summary>
    ''' Add, Edit and Remove work as for VNC, XDMCP, View and Custom in Linuxv7.7.vb: the dialog
    ''' reports through Cancled and item1, and an edited row is put back at its own place, so row i
    ''' of the list and entry i of the array stay the same session.
    ''' </summary>
    Private Sub Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add.Click
        Dim ICAForm As New Linuxv7_ICA
        ICAForm.ShowDialog()
        If Cancled = False Then
            ListView1.Items.AddRange(New ListViewItem() {item1})
        End If
        ICAForm = Nothing
        Cancled = False
    End Sub

    Private Sub Edit_Linux_ICA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_ICA.Click
        If ListView1.SelectedIndices.Count > 0 Then
            linux_ica_edit = True
            linux_ica_idx = ListView1.SelectedIndices(0)
            Dim ICAForm As New Linuxv7_ICA
            ICAForm.ShowDialog()
            If Cancled = False Then
                ListView1.Items.RemoveAt(linux_ica_idx)
                ListView1.Items.Insert(linux_ica_idx, item1)
            End If
            ICAForm = Nothing
            Cancled = False
            linux_ica_edit = False
        End If
    End Sub

    Private Sub Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove.Click
        If ListView1.SelectedIndices.Count > 0 Then
            Dim myidx As Integer = ListView1.SelectedIndices(0)
            ListView1.Items.RemoveAt(myidx)
            globalv7icaArray.RemoveAt(myidx)
            linux_ica_index -= 1
        End If
    End Sub

    Private Sub AddRDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRDP.Click
        Dim RDPForm As New Linuxv7_RDP
        RDPForm.ShowDialog()
        If Cancled = False Then
            ListView2.Items.AddRange(New ListViewItem() {item1})
        End If
        RDPForm = Nothing
        Cancled = False
    End Sub

    Private Sub Edit_Linux_RDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_RDP.Click
        If ListView2.SelectedIndices.Count > 0 Then
            linux_rdp_edit = True
            linux_rdp_idx = ListView2.SelectedIndices(0)
            Dim RDPForm As New Linuxv7_RDP
            RDPForm.ShowDialog()
            If Cancled = False Then
                ListView2.Items.RemoveAt(linux_rdp_idx)
                ListView2.Items.Insert(linux_rdp_idx, item1)
            End If
            RDPForm = Nothing
            Cancled = False
            linux_rdp_edit = False
        End If
    End Sub

    Private Sub RemoveRDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveRDP.Click
        If ListView2.SelectedIndices.Count > 0 Then
            Dim myidx As Integer = ListView2.SelectedIndices(0)
            ListView2.Items.RemoveAt(myidx)
            globalv7rdpArray.RemoveAt(myidx)
            linux_rdp_index -= 1
        End If
    End Sub

    Private Sub AddFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFF.Click
        Dim FirefoxForm As New Linuxv7_Firefox
        FirefoxForm.ShowDialog()
        If Cancled = False Then
            ListView3.Items.AddRange(New ListViewItem() {item1})
        End If
        FirefoxForm = Nothing
        Cancled = False
    End Sub

    Private Sub Edit_Linux_Firefox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_Firefox.Click
        If ListView3.SelectedIndices.Count > 0 Then
            linux_firefox_edit = True
            linux_firefox_idx = ListView3.SelectedIndices(0)
            Dim FirefoxForm As New Linuxv7_Firefox
            FirefoxForm.ShowDialog()
            If Cancled = False Then
                ListView3.Items.RemoveAt(linux_firefox_idx)
                ListView3.Items.Insert(linux_firefox_idx, item1)
            End If
            FirefoxForm = Nothing
            Cancled = False
            linux_firefox_edit = False
        End If
    End Sub

    Private Sub RemoveFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFF.Click
        If ListView3.SelectedIndices.Count > 0 Then
            Dim myidx As Integer = ListView3.SelectedIndices(0)
            ListView3.Items.RemoveAt(myidx)
            globalv7fireArray.RemoveAt(myidx)
            linux_firefox_index -= 1
        End If
    End Sub

    Private Sub AddTEC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTEC.Click
        Dim TECForm As New Linuxv7_TEC
        TECForm.ShowDialog()
        If Cancled = False Then
            ListView4.Items.AddRange(New ListViewItem() {item1})
        End If
        TECForm = Nothing
        Cancled = False
    End Sub

    Private Sub Edit_Linux_TEC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_TEC.Click
        If ListView4.SelectedIndices.Count > 0 Then
            linux_tec_edit = True
            linux_tec_idx = ListView4.SelectedIndices(0)
            Dim TECForm As New Linuxv7_TEC
            TECForm.ShowDialog()
            If Cancled = False Then
                ListView4.Items.RemoveAt(linux_tec_idx)
                ListView4.Items.Insert(linux_tec_idx, item1)
            End If
            TECForm = Nothing
            Cancled = False
            linux_tec_edit = False
        End If
    End Sub

    Private Sub RemoveTEC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveTEC.Click
        If ListView4.SelectedIndices.Count > 0 Then
            Dim myidx As Integer = ListView4.SelectedIndices(0)
            ListView4.Items.RemoveAt(myidx)
            globalv7tecArray.RemoveAt(myidx)
            linux_tec_index -= 1
        End If
    End Sub

    Private Sub AddSSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSSH.Click
        Dim SSHForm As New Linuxv7_SSH
        SSHForm.ShowDialog()
        If Cancled = False Then
            ListView5.Items.AddRange(New ListViewItem() {item1})
        End If
        SSHForm = Nothing
        Cancled = False
    End Sub

    Private Sub Edit_Linux_SSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_SSH.Click
        If ListView5.SelectedIndices.Count > 0 Then
            linux_ssh_edit = True
            linux_ssh_idx = ListView5.SelectedIndices(0)
            Dim SSHForm As New Linuxv7_SSH
            SSHForm.ShowDialog()
            If Cancled = False Then
                ListView5.Items.RemoveAt(linux_ssh_idx)
                ListView5.Items.Insert(linux_ssh_idx, item1)
            End If
            SSHForm = Nothing
            Cancled = False
            linux_ssh_edit = False
        End If
    End Sub

    Private Sub RemoveSSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveSSH.Click
        If ListView5.SelectedIndices.Count > 0 Then
            Dim myidx As Integer = ListView5.SelectedIndices(0)
            ListView5.Items.RemoveAt(myidx)
            globalv7sshArray.RemoveAt(myidx)
            linux_ssh_index -= 1
        End If
    End Sub

    '*************************************************** Menus ***************************************************
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim f As New Über()
        f.ShowDialog()
        f = Nothing
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        webupdate()
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        ' showsplash is cleared before Auswahl is shown, then this form closes.
        showsplash = False
        Auswahl.Show()
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Application.Exit ends the whole program, not just this form; Back returns to Auswahl.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Application.[Exit]()
    End Sub
End Class
