''' <summary>
''' The Linuxv7 wizard: collects the values that the Linuxv7 constructor reads from
''' GlobalVar.wizard_* (Linuxv7.4.vb), then shows the editor, which presets itself from them,
''' generates wlx.ini and closes this form in its Load. Its lists hold the items of the editor's
''' own lists, taken from the editor's resources, so that every value chosen here lands there.
''' </summary>
Public Class Suse_wizard

    ''' <summary>
    ''' The time zone areas in the order of the wizard's region values: area k's region goes into
    ''' wizard_suse_timezoneregion(k+1), which Linuxv7.4.vb puts into the editor's box regionbox(k).
    ''' </summary>
    Private ReadOnly areas() As String = {"Africa", "Antarctica", "America", "Arctic", "Asia", "Atlantic", "Australia", "US", _
                                          "Pacific", "Indian", "Europe", "Canada", "Brazil", "Chile", "Mexico", "Mideast"}
    Private ReadOnly regionbox() As String = {"ComboBox10", "ComboBox12", "ComboBox15", "ComboBox16", "ComboBox17", "ComboBox18", "ComboBox25", "ComboBox26", _
                                              "ComboBox27", "ComboBox31", "ComboBox40", "ComboBox45", "ComboBox52", "ComboBox53", "ComboBox54", "ComboBox55"}
    ''' <summary>
    ''' The regions that have cities, and the editor's city box of each: city k goes into
    ''' wizard_suse_timezonecity(k+1), which Linuxv7.4.vb puts into citybox(k).
    ''' </summary>
    Private ReadOnly cityregions() As String = {"Argentina", "Indiana", "Kentucky", "North_Dakota"}
    Private ReadOnly citybox() As String = {"ComboBox48", "ComboBox49", "ComboBox50", "ComboBox51"}

    Public Sub New()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(GlobalVar.guilanguage)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The lists are filled when the wizard is shown, not when it is made: the editor's Load
    ''' closes the default instance, which makes one if there was none.
    ''' </summary>
    Private Sub Suse_wizard_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        FillFrom(privilege, GetType(Linuxv7), "ComboBox33")
        FillFrom(keyboard, GetType(Linuxv7), "ComboBox28")
        FillFrom(resolution, GetType(Linuxv7), "ComboBox24")
        FillFrom(timezone, GetType(Linuxv7), "ComboBox14")
        FillFrom(ffmode, GetType(Linuxv7_Firefox), "ffmode")
    End Sub

    ''' <summary>
    ''' Fills a list with the items that the form of type formtype gives its box boxname
    ''' (boxname.Items, boxname.Items1, ... in its resources).
    ''' </summary>
    Private Sub FillFrom(ByVal box As ComboBox, ByVal formtype As Type, ByVal boxname As String)
        Dim res As New System.ComponentModel.ComponentResourceManager(formtype)
        Dim k As Integer = 0
        Dim item As String = res.GetString(boxname & ".Items")
        box.Items.Clear()
        Do Until item Is Nothing
            box.Items.Add(item)
            k = k + 1
            item = res.GetString(boxname & ".Items" & k)
        Loop
    End Sub

    Private Sub timezone_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles timezone.TextChanged
        ' The regions of the chosen area, as the editor's region box of that area lists them.
        timezoneregion.Text = ""
        timezoneregion.Items.Clear()
        Dim k As Integer = Array.IndexOf(areas, timezone.Text)
        If k >= 0 Then
            FillFrom(timezoneregion, GetType(Linuxv7), regionbox(k))
        End If
    End Sub

    Private Sub timezoneregion_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles timezoneregion.TextChanged
        city.Text = ""
        city.Items.Clear()
        Dim k As Integer = Array.IndexOf(cityregions, timezoneregion.Text)
        If k >= 0 Then
            FillFrom(city, GetType(Linuxv7), citybox(k))
        End If
    End Sub

    ''' <summary>
    ''' Help: the wizard tips.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim TipsForm As New Wizard_Tips
        TipsForm.ShowDialog()
        TipsForm = Nothing
    End Sub

    ''' <summary>
    ''' Cancel: back to the selection window, which is still open; nothing is handed over.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Auswahl.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Finish: hands every value to GlobalVar and shows the editor, whose constructor asks for
    ''' the folder, presets itself and writes wlx.ini, and whose Load closes this form.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        GlobalVar.wizard_privilege = privilege.Text
        GlobalVar.wizard_keyboard = keyboard.Text
        GlobalVar.wizard_resolution = resolution.Text
        GlobalVar.wizard_timeserver = timeserver.Text
        GlobalVar.wizard_timezone = timezone.Text
        ' Only the chosen area's region value is set, and only the chosen region's city value.
        Dim regions(15) As String
        Dim k As Integer = Array.IndexOf(areas, timezone.Text)
        If k >= 0 Then
            regions(k) = timezoneregion.Text
        End If
        GlobalVar.wizard_suse_timezoneregion1 = regions(0)
        GlobalVar.wizard_suse_timezoneregion2 = regions(1)
        GlobalVar.wizard_suse_timezoneregion3 = regions(2)
        GlobalVar.wizard_suse_timezoneregion4 = regions(3)
        GlobalVar.wizard_suse_timezoneregion5 = regions(4)
        GlobalVar.wizard_suse_timezoneregion6 = regions(5)
        GlobalVar.wizard_suse_timezoneregion7 = regions(6)
        GlobalVar.wizard_suse_timezoneregion8 = regions(7)
        GlobalVar.wizard_suse_timezoneregion9 = regions(8)
        GlobalVar.wizard_suse_timezoneregion10 = regions(9)
        GlobalVar.wizard_suse_timezoneregion11 = regions(10)
        GlobalVar.wizard_suse_timezoneregion12 = regions(11)
        GlobalVar.wizard_suse_timezoneregion13 = regions(12)
        GlobalVar.wizard_suse_timezoneregion14 = regions(13)
        GlobalVar.wizard_suse_timezoneregion15 = regions(14)
        GlobalVar.wizard_suse_timezoneregion16 = regions(15)
        Dim cities(3) As String
        k = Array.IndexOf(cityregions, timezoneregion.Text)
        If k >= 0 Then
            cities(k) = city.Text
        End If
        GlobalVar.wizard_suse_timezonecity1 = cities(0)
        GlobalVar.wizard_suse_timezonecity2 = cities(1)
        GlobalVar.wizard_suse_timezonecity3 = cities(2)
        GlobalVar.wizard_suse_timezonecity4 = cities(3)
        GlobalVar.wizard_timemode = timemode.Checked

        GlobalVar.wizard_XA_select = xaselect.Checked
        GlobalVar.wizard_XA_seamless = xaseamless.Checked
        GlobalVar.wizard_XA_PubApp_select = pubappselect.Checked
        GlobalVar.wizard_XA_PubApp = pubapp.Text
        GlobalVar.wizard_XA_IP = xaip.Text
        GlobalVar.wizard_XA_domain = xadomain.Text
        GlobalVar.wizard_XD_select = xdselect.Checked
        GlobalVar.wizard_XD_IP = xdip.Text
        GlobalVar.wizard_XD_Domain = xddomain.Text
        GlobalVar.wizard_RDS_select = rdsselect.Checked
        GlobalVar.wizard_RDS_IP = rdsip.Text
        GlobalVar.wizard_RDS_Description = rdsdescription.Text
        GlobalVar.wizard_RDS_User = rdsuser.Text
        GlobalVar.wizard_RDS_Password = rdspassword.Text
        GlobalVar.wizard_RDS_domain = rdsdomain.Text
        GlobalVar.wizard_View_select = viewselect.Checked
        GlobalVar.wizard_View_IP = viewip.Text
        GlobalVar.wizard_View_domain = viewdomain.Text
        GlobalVar.wizard_view_portselect = viewssl.Checked
        GlobalVar.wizard_view_desktop = viewdesktop.Text
        GlobalVar.wizard_view_username = viewuser.Text
        GlobalVar.wizard_view_password = viewpassword.Text
        GlobalVar.wizard_FF_select = ffselect.Checked
        GlobalVar.wizard_FF_url = ffurl.Text
        GlobalVar.wizard_FF_description = ffdescription.Text
        GlobalVar.wizard_FF_mode = ffmode.Text

        My.Forms.Linuxv7.Show()
    End Sub
End Class
