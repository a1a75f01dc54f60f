' Keeps a set of shared configuration fields in step with the controls of the Linux settings form,
' and manages the form's lists of connection entries. Each change handler copies its control's
' text into a field. While newconfig is False, several handlers also fill blank, related controls
' with default values, so a later setting does not end up beside empty prerequisites. Add buttons
' open a modal dialog for one connection type and, unless the shared Cancled flag is set, append
' the shared item1 row to the matching ListView. Remove buttons drop the selected row and the
' entry at the same position in the matching global array, and the menu items exit, go back to
' Auswahl, or choose a folder and call generate.
Imports System.Windows.Forms

Partial Public Class Linux
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every keystroke, so fileserver always mirrors the box, including partial input and
    ''' the empty string after the box is cleared; nothing is validated here.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        fileserver = TextBox1.Text
    End Sub


    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        rootpath = TextBox2.Text
    End Sub

    ''' <summary>
    ''' SelectedIndexChanged fires only when the selected list position changes, so autoload takes
    ''' the text of the chosen item rather than text typed into the box without a selection.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        autoload = ComboBox1.Text
    End Sub


    ''' <summary>
    ''' Same mirroring pattern as the other text boxes: WDM holds whatever the box currently shows,
    ''' empty included.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        WDM = TextBox3.Text
    End Sub

    ''' <summary>
    ''' The raw text is assigned as is; nothing here checks that it is numeric.
    ''' </summary>
    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        shutdowncounter = TextBox15.Text
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        community = TextBox6.Text
    End Sub

    ''' <summary>
    ''' Like the other plain combo handlers, this only stores the chosen item's text and fills in no
    ''' other control.
    ''' </summary>
    Private Sub ComboBox33_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox33.SelectedIndexChanged
        privilege = ComboBox33.Text
    End Sub

    Private Sub ComboBox28_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox28.SelectedIndexChanged
        keyboard = ComboBox28.Text
    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        desktoptaskbar = ComboBox9.Text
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

    Private Sub ComboBox34_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox34.SelectedIndexChanged
        serial = ComboBox34.Text
    End Sub

    ''' <summary>
    ''' The serial settings form a chain from ComboBox34 (port) through ComboBox39 (flow). Each
    ''' handler checks every control earlier in the chain and fills the blank ones with a default,
    ''' but only when newconfig is False. For example, picking a baud rate with no port chosen puts
    ''' COM1 into ComboBox34 first.
    ''' </summary>
    Private Sub ComboBox35_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox35.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
        End If
        baud = ComboBox35.Text
    End Sub

    ''' <summary>
    ''' Picking a parity fills a blank port with COM1 and a blank baud rate with 9600, so both
    ''' earlier settings have a value before parity is stored.
    ''' </summary>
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

    ''' <summary>
    ''' Extends the chain by one step: a blank parity becomes None before the stop bits are stored.
    ''' </summary>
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

    ''' <summary>
    ''' A blank stop-bit setting becomes 1 here. The checks run in chain order, port first and stop
    ''' bits last.
    ''' </summary>
    Private Sub ComboBox38_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox38.SelectedIndexChanged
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
            If ComboBox37.Text = "" Then
                ComboBox37.Text = "1"
            End If
        End If
        ser_size = ComboBox38.Text
    End Sub

    ''' <summary>
    ''' The last link checks all five earlier controls. Picking a flow setting with everything else
    ''' empty fills COM1, 9600, None, 1 and 5 in that order, and then stores flow.
    ''' </summary>
    Private Sub ComboBox39_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox39.SelectedIndexChanged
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
            If ComboBox37.Text = "" Then
                ComboBox37.Text = "1"
            End If
            If ComboBox38.Text = "" Then
                ComboBox38.Text = "5"
            End If
        End If
        flow = ComboBox39.Text
    End Sub

    Private Sub ComboBox24_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox24.SelectedIndexChanged
        resolution = ComboBox24.Text
    End Sub

    ''' <summary>
    ''' The text box is filled only when the dialog returns OK; cancelling leaves both TextBox25 and
    ''' deskcolor unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Displays a color dialog to the user and gets the selected color.
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Dim c As Color = ColorDialog1.Color
            ' The components are written as space-separated decimal bytes, so pure red becomes
            ' "255 0 0" and mid grey (128,128,128) becomes "128 128 128".
            Dim s As String = String.Format("{0} {1} {2}", c.R, c.G, c.B)

            ' Display R, G and B color components.
            TextBox25.Text = s

        End If

    End Sub

    ''' <summary>
    ''' Receives both typed text and the string written by the color button, because setting
    ''' TextBox25.Text from code also raises TextChanged.
    ''' </summary>
    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        deskcolor = TextBox25.Text
    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged
        desktop = TextBox35.Text
    End Sub

    ''' <summary>
    ''' A layout is never stored with an empty bitmap name. If TextBox35 is blank it is set to
    ''' bitmap.xpm, and that assignment raises TextBox35_TextChanged, which copies the name into
    ''' desktop before desk_layout is set. Unlike the serial chain, this default does not depend on
    ''' newconfig.
    ''' </summary>
    Private Sub ComboBox32_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox32.SelectedIndexChanged
        If TextBox35.Text = "" Then
            TextBox35.Text = "bitmap.xpm"
        End If
        desk_layout = ComboBox32.Text
    End Sub

    Private Sub ComboBox26_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox26.SelectedIndexChanged
        screensaver = ComboBox26.Text
    End Sub

    ''' <summary>
    ''' Choosing a screensaver type fills a blank ComboBox45 with "no" when newconfig is False.
    ''' </summary>
    Private Sub ComboBox27_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox27.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox45.Text = "" Then
                ComboBox45.Text = "no"
            End If
        End If
        scr_type = ComboBox27.Text
    End Sub

    ''' <summary>
    ''' The image box depends on two controls. A blank ComboBox45 gets "no" and a blank ComboBox27
    ''' gets "Moving Image", in that order, before scr_image is stored. Because this handler runs on
    ''' every keystroke, the checks repeat on each character but change nothing once both controls
    ''' hold text.
    ''' </summary>
    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        If newconfig = False Then
            If ComboBox45.Text = "" Then
                ComboBox45.Text = "no"
            End If
            If ComboBox27.Text = "" Then
                ComboBox27.Text = "Moving Image"
            End If
        End If
        scr_image = TextBox26.Text
    End Sub

    ''' <summary>
    ''' Fills a blank ComboBox26 with "10 Minutes". The chain here runs TextBox26 to ComboBox27 to
    ''' ComboBox45 to ComboBox26, with each handler filling only its own listed controls.
    ''' </summary>
    Private Sub ComboBox45_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox45.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox26.Text = "" Then
                ComboBox26.Text = "10 Minutes"
            End If
        End If
        lock_term = ComboBox45.Text
    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        timeserver = TextBox24.Text
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        timeformat = ComboBox13.Text
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ethernetspeed = ComboBox2.Text
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        MTUsize = TextBox51.Text
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        icabrowsing = ComboBox8.Text
    End Sub

    ''' <summary>
    ''' TextBox13 and TextBox4 are kept mutually exclusive, and linux_ica_browser guards against the
    ''' handlers re-entering each other while one clears the other.
    ''' </summary>
    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        pnliteserver = TextBox13.Text

        ' This runs on any change to TextBox13, even one that empties it, whenever TextBox4 holds
        ' text. Clearing TextBox4 raises TextBox4_TextChanged, which sets mpserver to empty, finds
        ' the guard True and skips its own check, and then sets the guard back to False. Control
        ' then returns here to show the message.
        If TextBox4.Text <> "" And linux_ica_browser = False Then
            linux_ica_browser = True
            mpserver = ""
            TextBox4.Text = ""
            MessageBox.Show("You can only configure either PNliteServer or Metaframeserver")
        End If

        ' The guard is reset unconditionally, so the next user edit is checked again.
        linux_ica_browser = False
    End Sub

    ''' <summary>
    ''' Mirror of TextBox13_TextChanged with the roles swapped. Editing this box while TextBox13 has
    ''' text clears TextBox13 and pnliteserver and shows the same message.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        mpserver = TextBox4.Text


        ' When TextBox13 is cleared here, its own handler runs with the guard already True, so it
        ' clears pnliteserver without clearing this box again and without a second message.
        If TextBox13.Text <> "" And linux_ica_browser = False Then
            linux_ica_browser = True
            pnliteserver = ""
            TextBox13.Text = ""
            MessageBox.Show("You can only configure either PNliteServer or Metaframeserver")
        End If

        linux_ica_browser = False

    End Sub

    ''' <summary>
    ''' ComboBox23 is the root of the ICA drive chain; the later drive controls fill it with B when
    ''' it is blank.
    ''' </summary>
    Private Sub ComboBox23_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox23.SelectedIndexChanged
        icadrives = ComboBox23.Text
    End Sub

    ''' <summary>
    ''' When newconfig is False, choosing a device fills a blank drive letter with B first.
    ''' </summary>
    Private Sub ComboBox22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox22.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox23.Text = "" Then
                ComboBox23.Text = "B"
            End If
        End If
        icadevice = ComboBox22.Text
    End Sub

    ''' <summary>
    ''' Fills B and then disk, in that order, before storing the read/write mode.
    ''' </summary>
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

    ''' <summary>
    ''' The base-directory box fills the whole drive chain (B, disk, rw) on every keystroke while
    ''' those controls are blank and newconfig is False.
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

    ''' <summary>
    ''' ComboBox20 is the port that the ICA COM device in ComboBox19 depends on.
    ''' </summary>
    Private Sub ComboBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox20.SelectedIndexChanged
        icacomport = ComboBox20.Text
    End Sub

    ''' <summary>
    ''' A device chosen with no port gets COM1 as its port when newconfig is False.
    ''' </summary>
    Private Sub ComboBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox19.SelectedIndexChanged
        If newconfig = False Then
            If ComboBox20.Text = "" Then
                ComboBox20.Text = "COM1"
            End If
        End If
        icacomdevice = ComboBox19.Text
    End Sub

    ''' <summary>
    ''' The printer, LPD, wireless, SMB and font server handlers below follow the plain mirroring
    ''' pattern and fill in no other control.
    ''' </summary>
    Private Sub ComboBox30_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox30.SelectedIndexChanged
        printerport = ComboBox30.Text
    End Sub

    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged
        printername = TextBox32.Text
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        printerid = TextBox31.Text
    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        lpdprintername = TextBox23.Text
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

    Private Sub ComboBox79_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox79.SelectedIndexChanged
        wirelessdevice = ComboBox79.Text
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        mode = ComboBox7.Text
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        ssid = TextBox14.Text
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        channel = ComboBox5.Text
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        wepkey = ComboBox6.Text
    End Sub

    ''' <summary>
    ''' Each of the four key boxes feeds its own field, wepkey1 to wepkey4; ComboBox6 stores a
    ''' separate wepkey value.
    ''' </summary>
    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        wepkey1 = TextBox19.Text
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        wepkey2 = TextBox18.Text
    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        wepkey3 = TextBox17.Text
    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        wepkey4 = TextBox16.Text
    End Sub

    Private Sub ComboBox80_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox80.SelectedIndexChanged
        wirelessauthmode = ComboBox80.Text
    End Sub

    Private Sub ComboBox81_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox81.SelectedIndexChanged
        wirelessauth = ComboBox81.Text
    End Sub

    Private Sub ComboBox82_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox82.SelectedIndexChanged
        wirelesskeytype = ComboBox82.Text
    End Sub

    Private Sub ComboBox83_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox83.SelectedIndexChanged
        wirelesskeysize = ComboBox83.Text
    End Sub

    ''' <summary>
    ''' The key text is stored exactly as typed, without masking or checks.
    ''' </summary>
    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        wirelesspskkey = TextBox40.Text
    End Sub

    Private Sub ComboBox84_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox84.SelectedIndexChanged
        wirelesseapmethod = ComboBox84.Text
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        wirelessident = TextBox41.Text
    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        wirelesspass = TextBox42.Text
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        wirelesscacert = TextBox43.Text
    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        wirelessclientcert = TextBox44.Text
    End Sub

    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        wirelesskeyfile = TextBox45.Text
    End Sub

    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged
        wirelesskeypass = TextBox46.Text
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        xfontserver = TextBox5.Text
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        homepage = TextBox7.Text
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        httpbrowsing = ComboBox4.Text
    End Sub

    ''' <summary>
    ''' Language is assigned the chosen item's text just like the other settings.
    ''' </summary>
    Private Sub ComboBox29_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox29.SelectedIndexChanged
        Language = ComboBox29.Text
    End Sub

    Private Sub TextBox181_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox181.TextChanged
        smbsharename = TextBox181.Text
    End Sub

    Private Sub TextBox178_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox178.TextChanged
        smbhost = TextBox178.Text
    End Sub

    Private Sub TextBox180_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox180.TextChanged
        smbprintername = TextBox180.Text
    End Sub

    Private Sub TextBox177_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox177.TextChanged
        smbuser = TextBox177.Text
    End Sub

    Private Sub TextBox176_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox176.TextChanged
        smbpassword = TextBox176.Text
    End Sub

    Private Sub TextBox175_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox175.TextChanged
        smbdomain = TextBox175.Text
    End Sub

    Private Sub TextBox182_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox182.TextChanged
        smbprinterid = TextBox182.Text
    End Sub

    ''' <summary>
    ''' Choosing SNMP rights fills a blank community box with Public when newconfig is False. That
    ''' assignment raises TextBox6_TextChanged, so community is set before snmprights.
    ''' </summary>
    Private Sub ComboBox10_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        If newconfig = False Then
            If TextBox6.Text = "" Then
                TextBox6.Text = "Public"
            End If
        End If
        snmprights = ComboBox10.Text
    End Sub

    Private Sub TextBox8_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        addtoetc = TextBox8.Text
    End Sub

    Private Sub TextBox204_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox204.TextChanged
        jdhost = TextBox204.Text
    End Sub
    Private Sub TextBox203_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox203.TextChanged
        jdname = TextBox203.Text
    End Sub
    Private Sub TextBox202_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox202.TextChanged
        jdprinterid = TextBox202.Text
    End Sub


    Private Sub ComboBox47_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox47.SelectedIndexChanged
        signon = ComboBox47.Text
    End Sub

    ''' <summary>
    ''' Typing a domain ticks CheckBox218 if it is not yet ticked, while newconfig is False.
    ''' </summary>
    Private Sub TextBox207_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox207.TextChanged
        If newconfig = False Then
            If CheckBox218.Checked = False Then
                CheckBox218.Checked = True
            End If
        End If
        msdomain = TextBox207.Text
    End Sub

    ''' <summary>
    ''' A server entry ticks CheckBox218 and fills a blank domain with MyDomain. The domain
    ''' assignment raises TextBox207_TextChanged, which sets msdomain, so both fields hold values
    ''' before msserver is stored.
    ''' </summary>
    Private Sub TextBox290_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox290.TextChanged
        If newconfig = False Then
            If CheckBox218.Checked = False Then
                CheckBox218.Checked = True
            End If

            If TextBox207.Text = "" Then
                TextBox207.Text = "MyDomain"
            End If
        End If
        msserver = TextBox290.Text
    End Sub

    ''' <summary>
    ''' Same defaults as the primary server box, applied before msbackupserver is stored.
    ''' </summary>
    Private Sub TextBox295_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox295.TextChanged
        If newconfig = False Then
            If CheckBox218.Checked = False Then
                CheckBox218.Checked = True
            End If

            If TextBox207.Text = "" Then
                TextBox207.Text = "MyDomain"
            End If
        End If
        msbackupserver = TextBox295.Text
    End Sub

    ''' <summary>
    ''' Typing an LDAP server ticks CheckBox219 if it is not ticked, while newconfig is False.
    ''' </summary>
    Private Sub TextBox285_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox285.TextChanged
        If newconfig = False Then
            If CheckBox219.Checked = False Then
                CheckBox219.Checked = True
            End If
        End If
        ldapserver = TextBox285.Text
    End Sub

    ''' <summary>
    ''' Ticks CheckBox219 and fills a blank server box with MyLDAPServer. Through
    ''' TextBox285_TextChanged this also sets ldapserver before ldapdcdomain is stored.
    ''' </summary>
    Private Sub TextBox300_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox300.TextChanged
        If newconfig = False Then
            If CheckBox219.Checked = False Then
                CheckBox219.Checked = True
            End If

            If TextBox285.Text = "" Then
                TextBox285.Text = "MyLDAPServer"
            End If
        End If

        ldapdcdomain = TextBox300.Text
    End Sub


    ''' <summary>
    ''' This handler is wired to TextChanged despite its name, so typed text is captured as well as
    ''' list choices, and the field updates on every keystroke.
    ''' </summary>
    Private Sub ComboBox153_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox153.TextChanged
        firstbootdrive = ComboBox153.Text
    End Sub

    Private Sub ComboBox154_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox154.TextChanged
        secondbootdrive = ComboBox154.Text
    End Sub

    Private Sub ComboBox155_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox155.TextChanged
        thirdbootdrive = ComboBox155.Text
    End Sub

    ''' <summary>
    ''' The settings below are plain copies again, with no default filling.
    ''' </summary>
    Private Sub ComboBox156_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox156.SelectedIndexChanged
        desktopmode = ComboBox156.Text
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        desktopcolordepth = ComboBox11.Text
    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        vncpwd = TextBox36.Text
    End Sub

    Private Sub TextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.TextChanged
        defaultuser = TextBox38.Text
    End Sub

    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.TextChanged
        defaultpassword = TextBox37.Text
    End Sub

    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged
        autologin = TextBox39.Text
    End Sub


    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        icadomainlist = TextBox10.Text
    End Sub

    ''' <summary>
    ''' overscrolling takes the raw text with no numeric check.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged

        overscrolling = TextBox11.Text
    End Sub


    Private Sub TextBox317_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox317.TextChanged
        icaproxy = TextBox317.Text
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        icaproxytype = ComboBox3.Text
    End Sub


    Private Sub TextBox166_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox166.TextChanged
        firmwareserver = TextBox166.Text
    End Sub

    Private Sub TextBox167_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox167.TextChanged
        firmwarerootpath = TextBox167.Text
    End Sub

    Private Sub TextBox168_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox168.TextChanged
        firmwareusername = TextBox168.Text
    End Sub

    Private Sub TextBox169_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox169.TextChanged
        firmwarepassword = TextBox169.Text
    End Sub

    ''' <summary>
    ''' DialogResult is set to Cancel before Application.Exit closes all forms, so any caller that
    ''' reads this form's result sees Cancel.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Application.[Exit]()
    End Sub

    ''' <summary>
    ''' showsplash is cleared before Auswahl is shown, then this form closes; the shared fields keep
    ''' their values.
    ''' </summary>
    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        showsplash = False
        Auswahl.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The folder dialog opens at settings_path. On OK the chosen folder goes into filepath, which
    ''' generate reads as shared state; on cancel nothing is written and generate is not called.
    ''' </summary>
    Private Sub GenerateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateToolStripMenuItem.Click
        FolderBrowserDialog1.SelectedPath = settings_path
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            filepath = FolderBrowserDialog1.SelectedPath
            generate()
        End If
    End Sub


    ''' <summary>
    ''' Opens the ICA session dialog in add mode; linux_ica_edit stays False here.
    ''' </summary>
    Private Sub Add_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add.Click

        Linux_ICA_Dialog()
    End Sub

    ''' <summary>
    ''' Does nothing when no row is selected; otherwise only the first selected row is edited.
    ''' </summary>
    Private Sub Edit_Linux_ICA_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_Linux_ICA.Click
        If ListView1.SelectedIndices.Count > 0 Then

            ' Both flags are set before the dialog is created, so they are already in place while
            ' it is shown.
            linux_ica_edit = True
            linux_ica_idx = ListView1.SelectedIndices(0)

            Dim dlg As New Linux_ICA()
            ' The dialog's own result is not used. Cancled and item1 decide what happens next.
            Dim result = dlg.ShowDialog()
            If (result = Windows.Forms.DialogResult.OK) Then
            End If

            ' When the dialog leaves Cancled False, its row is taken from the shared item1 and put
            ' back at the same position.
            If Cancled = False Then

                ' The old row is removed and item1 takes its place, so row i and entry i of
                ' globallicaArray stay the same session.
                ListView1.Items.RemoveAt(linux_ica_idx)
                ListView1.Items.Insert(linux_ica_idx, item1)
            End If


            dlg = Nothing

            ' Both shared flags are reset after every edit, so the next Add or Edit starts with
            ' Cancled False and edit mode off.
            Cancled = False
            linux_ica_edit = False
        End If
    End Sub
    ''' <summary>
    ''' Shared add pattern used by every connection type: show the modal dialog, then append item1
    ''' unless Cancled was set. The dialog must leave a fresh item1 behind when it is not cancelled,
    ''' or the previous row object would be added again.
    ''' </summary>
    Private Sub Linux_ICA_Dialog()

        Dim dlg As New Linux_ICA()
        Dim result = dlg.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then
        End If

        If Cancled = False Then
            ' The row goes to the end of the list, matching an entry appended to globallicaArray,
            ' so positions in the list and the array stay aligned.
            ListView1.Items.AddRange(New ListViewItem() {item1})
        End If


        dlg = Nothing

        ' Cancled is reset to False after every call, so one cancelled dialog does not suppress
        ' the next add.
        Cancled = False

    End Sub

    ''' <summary>
    ''' Removing from both the ListView and globallicaArray at the same position keeps row i and
    ''' array entry i describing the same session.
    ''' </summary>
    Private Sub Remove_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove.Click

        If ListView1.SelectedIndices.Count > 0 Then
            Dim index As Integer
            ' With several rows selected, the first one is removed.
            index = ListView1.SelectedIndices(0)
            ListView1.Items.RemoveAt(index)
            ' Must use the index read before the row was removed. Removing from only one of the
            ' two would shift every later row against its array entry.
            globallicaArray.RemoveAt(index)
            ' The counter goes down by one for each removal, so it moves in step with the number
            ' of entries.
            linux_ica_index -= 1

        End If

    End Sub

    ''' <summary>
    ''' The RDP, Firefox, TEC, SSH, XDMCP and VNC buttons below repeat the ICA add and remove
    ''' pattern, each with its own ListView, global array and counter.
    ''' </summary>
    Private Sub AddRDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRDP.Click
        Linux_RDP_Dialog()
    End Sub
    ''' <summary>
    ''' Appends item1 to ListView2 unless the RDP dialog leaves Cancled set, then resets Cancled.
    ''' </summary>
    Private Sub Linux_RDP_Dialog()

        Dim dlg As New Linux_RDP()
        Dim result = dlg.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then
        End If

        If Cancled = False Then
            ListView2.Items.AddRange(New ListViewItem() {item1})
        End If


        dlg = Nothing

        Cancled = False

    End Sub
    ''' <summary>
    ''' Removes the first selected row and the entry at the same index in globallrdpArray, then
    ''' decreases linux_rdp_index by one.
    ''' </summary>
    Private Sub RemoveRDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveRDP.Click

        If ListView2.SelectedIndices.Count > 0 Then
            Dim index As Integer
            index = ListView2.SelectedIndices(0)
            ListView2.Items.RemoveAt(index)
            globallrdpArray.RemoveAt(index)
            linux_rdp_index -= 1

        End If

    End Sub

    Private Sub AddFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFF.Click
        Linux_Firefox_Dialog()
    End Sub
    ''' <summary>
    ''' Same pattern as the RDP dialog, with ListView3 receiving the Firefox entry.
    ''' </summary>
    Private Sub Linux_Firefox_Dialog()

        Dim dlg As New Linux_Firefox()
        Dim result = dlg.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then
        End If

        If Cancled = False Then
            ListView3.Items.AddRange(New ListViewItem() {item1})
        End If


        dlg = Nothing

        Cancled = False

    End Sub

    ''' <summary>
    ''' Keeps ListView3 and globallfireArray aligned by removing the same index from both.
    ''' </summary>
    Private Sub RemoveFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFF.Click

        If ListView3.SelectedIndices.Count > 0 Then
            Dim index As Integer
            index = ListView3.SelectedIndices(0)
            ListView3.Items.RemoveAt(index)
            globallfireArray.RemoveAt(index)
            linux_firefox_index -= 1

        End If

    End Sub

    Private Sub AddTEC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTEC.Click
        Linux_TEC_Dialog()
    End Sub
    ''' <summary>
    ''' Appends the TEC dialog's item1 to ListView4 unless it was cancelled.
    ''' </summary>
    Private Sub Linux_TEC_Dialog()

        Dim dlg As New Linux_TEC()
        Dim result = dlg.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then
        End If

        If Cancled = False Then
            ListView4.Items.AddRange(New ListViewItem() {item1})
        End If


        dlg = Nothing

        Cancled = False

    End Sub

    ''' <summary>
    ''' Removes the same index from ListView4 and globalltecArray and decreases linux_tec_index.
    ''' </summary>
    Private Sub RemoveTEC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveTEC.Click

        If ListView4.SelectedIndices.Count > 0 Then
            Dim index As Integer
            index = ListView4.SelectedIndices(0)
            ListView4.Items.RemoveAt(index)
            globalltecArray.RemoveAt(index)
            linux_tec_index -= 1

        End If

    End Sub

    Private Sub AddSSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSSH.Click
        Linux_SSH_Dialog()
    End Sub
    ''' <summary>
    ''' Appends the SSH dialog's item1 to ListView5 unless it was cancelled.
    ''' </summary>
    Private Sub Linux_SSH_Dialog()

        Dim dlg As New Linux_SSH()
        Dim result = dlg.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then
        End If

        If Cancled = False Then
            ListView5.Items.AddRange(New ListViewItem() {item1})
        End If


        dlg = Nothing

        Cancled = False

    End Sub

    ''' <summary>
    ''' Removes the same index from ListView5 and globallsshArray and decreases linux_ssh_index.
    ''' </summary>
    Private Sub RemoveSSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveSSH.Click

        If ListView5.SelectedIndices.Count > 0 Then
            Dim index As Integer
            index = ListView5.SelectedIndices(0)
            ListView5.Items.RemoveAt(index)
            globallsshArray.RemoveAt(index)
            linux_ssh_index -= 1

        End If

    End Sub

    Private Sub AddXDMCP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddXDMCP.Click
        Linux_XDMCP_Dialog()
    End Sub
    ''' <summary>
    ''' Appends the XDMCP dialog's item1 to ListView6 unless it was cancelled.
    ''' </summary>
    Private Sub Linux_XDMCP_Dialog()

        Dim dlg As New Linux_XDMCP()
        Dim result = dlg.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then
        End If

        If Cancled = False Then
            ListView6.Items.AddRange(New ListViewItem() {item1})
        End If


        dlg = Nothing

        Cancled = False

    End Sub

    ''' <summary>
    ''' Removes the same index from ListView6 and globallxdmcpArray and decreases linux_xdmcp_index.
    ''' </summary>
    Private Sub RemoveXDMCP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveXDMCP.Click

        If ListView6.SelectedIndices.Count > 0 Then
            Dim index As Integer
            index = ListView6.SelectedIndices(0)
            ListView6.Items.RemoveAt(index)
            globallxdmcpArray.RemoveAt(index)
            linux_xdmcp_index -= 1

        End If

    End Sub

    Private Sub AddVNC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddVNC.Click
        Linux_VNC_Dialog()
    End Sub
    ''' <summary>
    ''' Appends the VNC dialog's item1 to ListView7 unless it was cancelled.
    ''' </summary>
    Private Sub Linux_VNC_Dialog()

        Dim dlg As New Linux_VNC()
        Dim result = dlg.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then
        End If

        If Cancled = False Then
            ListView7.Items.AddRange(New ListViewItem() {item1})
        End If


        dlg = Nothing

        Cancled = False

    End Sub

    ''' <summary>
    ''' Removes the same index from ListView7 and globallvncArray and decreases linux_vnc_index.
    ''' </summary>
    Private Sub RemoveVNC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveVNC.Click

        If ListView7.SelectedIndices.Count > 0 Then
            Dim index As Integer
            index = ListView7.SelectedIndices(0)
            ListView7.Items.RemoveAt(index)
            globallvncArray.RemoveAt(index)
            linux_vnc_index -= 1

        End If

    End Sub


End Class
