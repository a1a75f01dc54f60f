Imports System.Threading

''' <summary>
''' The WTOS wizard: one page that collects what the WTOS editor's constructor (WTOS.4.vb, from
''' "If GlobalVar.wizard_active") reads from GlobalVar.wizard_*. Its lists hold the entries of the
''' editor's lists (privilege ComboBox33, keyboard ComboBox28, resolution ComboBox24, time zone
''' ComboBox14), so the preset lands on an entry there. Finish shows the editor, whose Load closes
''' this form; Cancel goes back to the selection window.
''' </summary>
Public Class WTOS_wizard

    Public Sub New()
        ' sprache einstellen
        Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(guilanguage)
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
    End Sub

    Private Sub Finish_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Finish_Button.Click
        GlobalVar.wizard_privilege = privilege.Text
        GlobalVar.wizard_keyboard = keyboard.Text
        GlobalVar.wizard_resolution = resolution.Text
        GlobalVar.wizard_timeserver = timeserver.Text
        GlobalVar.wizard_timezone = timezone.Text
        GlobalVar.wizard_timemode = timemode.Checked
        GlobalVar.wizard_XA_select = XA_select.Checked
        GlobalVar.wizard_XA_IP = XA_IP.Text
        GlobalVar.wizard_XA_domain = XA_domain.Text
        GlobalVar.wizard_XA_seamless = XA_seamless.Checked
        GlobalVar.wizard_XA_PubApp_select = XA_PubApp_select.Checked
        GlobalVar.wizard_XA_PubApp = XA_PubApp.Text
        GlobalVar.wizard_XD_select = XD_select.Checked
        GlobalVar.wizard_XD_IP = XD_IP.Text
        GlobalVar.wizard_XD_Domain = XD_domain.Text
        GlobalVar.wizard_RDS_select = RDS_select.Checked
        GlobalVar.wizard_RDS_IP = RDS_IP.Text
        GlobalVar.wizard_RDS_Description = RDS_Description.Text
        GlobalVar.wizard_RDS_User = RDS_User.Text
        GlobalVar.wizard_RDS_Password = RDS_Password.Text
        GlobalVar.wizard_RDS_domain = RDS_domain.Text
        GlobalVar.wizard_View_select = View_select.Checked
        GlobalVar.wizard_View_IP = View_IP.Text
        GlobalVar.wizard_View_domain = View_domain.Text
        GlobalVar.wizard_CB_select = CB_select.Checked
        GlobalVar.wizard_CB_IP = CB_IP.Text
        GlobalVar.wizard_CB_domain = CB_domain.Text
        ' The editor's constructor asks for the folder, presets its controls and generates
        ' wnos.ini; its Load (wtos_load) closes this form.
        My.Forms.WTOS.Show()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        GlobalVar.showsplash = False
        Auswahl.Show()
        Me.Close()
    End Sub

    Private Sub Help_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help_Button.Click
        Dim f As New Wizard_Tips()
        f.ShowDialog()
        f = Nothing
    End Sub
End Class
