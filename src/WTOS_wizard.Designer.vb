<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WTOS_wizard
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WTOS_wizard))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.privilege = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.keyboard = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.resolution = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.timeserver = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.timezone = New System.Windows.Forms.ComboBox()
        Me.timemode = New System.Windows.Forms.CheckBox()
        Me.XA_select = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.XA_IP = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.XA_domain = New System.Windows.Forms.TextBox()
        Me.XA_seamless = New System.Windows.Forms.CheckBox()
        Me.XA_PubApp_select = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.XA_PubApp = New System.Windows.Forms.TextBox()
        Me.XD_select = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.XD_IP = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.XD_domain = New System.Windows.Forms.TextBox()
        Me.RDS_select = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RDS_IP = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RDS_Description = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RDS_User = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RDS_Password = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RDS_domain = New System.Windows.Forms.TextBox()
        Me.View_select = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.View_IP = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.View_domain = New System.Windows.Forms.TextBox()
        Me.CB_select = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CB_IP = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CB_domain = New System.Windows.Forms.TextBox()
        Me.Finish_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Help_Button = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.privilege)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.keyboard)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.resolution)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.timeserver)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.timezone)
        Me.GroupBox1.Controls.Add(Me.timemode)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'privilege
        '
        Me.privilege.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.privilege.FormattingEnabled = True
        Me.privilege.Items.AddRange(New Object() {resources.GetString("privilege.Items"), resources.GetString("privilege.Items1"), resources.GetString("privilege.Items2")})
        resources.ApplyResources(Me.privilege, "privilege")
        Me.privilege.Name = "privilege"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'keyboard
        '
        Me.keyboard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.keyboard.FormattingEnabled = True
        Me.keyboard.Items.AddRange(New Object() {resources.GetString("keyboard.Items"), resources.GetString("keyboard.Items1"), resources.GetString("keyboard.Items2"), resources.GetString("keyboard.Items3"), resources.GetString("keyboard.Items4"), resources.GetString("keyboard.Items5"), resources.GetString("keyboard.Items6"), resources.GetString("keyboard.Items7"), resources.GetString("keyboard.Items8"), resources.GetString("keyboard.Items9"), resources.GetString("keyboard.Items10"), resources.GetString("keyboard.Items11"), resources.GetString("keyboard.Items12"), resources.GetString("keyboard.Items13"), resources.GetString("keyboard.Items14"), resources.GetString("keyboard.Items15"), resources.GetString("keyboard.Items16"), resources.GetString("keyboard.Items17"), resources.GetString("keyboard.Items18"), resources.GetString("keyboard.Items19"), resources.GetString("keyboard.Items20"), resources.GetString("keyboard.Items21"), resources.GetString("keyboard.Items22"), resources.GetString("keyboard.Items23"), resources.GetString("keyboard.Items24"), resources.GetString("keyboard.Items25"), resources.GetString("keyboard.Items26"), resources.GetString("keyboard.Items27"), resources.GetString("keyboard.Items28"), resources.GetString("keyboard.Items29"), resources.GetString("keyboard.Items30"), resources.GetString("keyboard.Items31"), resources.GetString("keyboard.Items32"), resources.GetString("keyboard.Items33"), resources.GetString("keyboard.Items34"), resources.GetString("keyboard.Items35"), resources.GetString("keyboard.Items36"), resources.GetString("keyboard.Items37"), resources.GetString("keyboard.Items38"), resources.GetString("keyboard.Items39"), resources.GetString("keyboard.Items40"), resources.GetString("keyboard.Items41"), resources.GetString("keyboard.Items42"), resources.GetString("keyboard.Items43"), resources.GetString("keyboard.Items44"), resources.GetString("keyboard.Items45"), resources.GetString("keyboard.Items46"), resources.GetString("keyboard.Items47"), resources.GetString("keyboard.Items48"), resources.GetString("keyboard.Items49"), resources.GetString("keyboard.Items50"), resources.GetString("keyboard.Items51"), resources.GetString("keyboard.Items52"), resources.GetString("keyboard.Items53"), resources.GetString("keyboard.Items54"), resources.GetString("keyboard.Items55"), resources.GetString("keyboard.Items56"), resources.GetString("keyboard.Items57")})
        resources.ApplyResources(Me.keyboard, "keyboard")
        Me.keyboard.Name = "keyboard"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'resolution
        '
        Me.resolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resolution.FormattingEnabled = True
        Me.resolution.Items.AddRange(New Object() {resources.GetString("resolution.Items"), resources.GetString("resolution.Items1"), resources.GetString("resolution.Items2"), resources.GetString("resolution.Items3"), resources.GetString("resolution.Items4"), resources.GetString("resolution.Items5"), resources.GetString("resolution.Items6"), resources.GetString("resolution.Items7"), resources.GetString("resolution.Items8"), resources.GetString("resolution.Items9"), resources.GetString("resolution.Items10"), resources.GetString("resolution.Items11"), resources.GetString("resolution.Items12"), resources.GetString("resolution.Items13"), resources.GetString("resolution.Items14")})
        resources.ApplyResources(Me.resolution, "resolution")
        Me.resolution.Name = "resolution"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'timeserver
        '
        resources.ApplyResources(Me.timeserver, "timeserver")
        Me.timeserver.Name = "timeserver"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'timezone
        '
        Me.timezone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.timezone.FormattingEnabled = True
        Me.timezone.Items.AddRange(New Object() {resources.GetString("timezone.Items"), resources.GetString("timezone.Items1"), resources.GetString("timezone.Items2"), resources.GetString("timezone.Items3"), resources.GetString("timezone.Items4"), resources.GetString("timezone.Items5"), resources.GetString("timezone.Items6"), resources.GetString("timezone.Items7"), resources.GetString("timezone.Items8"), resources.GetString("timezone.Items9"), resources.GetString("timezone.Items10"), resources.GetString("timezone.Items11"), resources.GetString("timezone.Items12"), resources.GetString("timezone.Items13"), resources.GetString("timezone.Items14"), resources.GetString("timezone.Items15"), resources.GetString("timezone.Items16"), resources.GetString("timezone.Items17"), resources.GetString("timezone.Items18"), resources.GetString("timezone.Items19"), resources.GetString("timezone.Items20"), resources.GetString("timezone.Items21"), resources.GetString("timezone.Items22"), resources.GetString("timezone.Items23"), resources.GetString("timezone.Items24"), resources.GetString("timezone.Items25"), resources.GetString("timezone.Items26"), resources.GetString("timezone.Items27"), resources.GetString("timezone.Items28"), resources.GetString("timezone.Items29")})
        resources.ApplyResources(Me.timezone, "timezone")
        Me.timezone.Name = "timezone"
        '
        'timemode
        '
        resources.ApplyResources(Me.timemode, "timemode")
        Me.timemode.Name = "timemode"
        Me.timemode.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.XA_select)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.XA_IP)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.XA_domain)
        Me.GroupBox2.Controls.Add(Me.XA_seamless)
        Me.GroupBox2.Controls.Add(Me.XA_PubApp_select)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.XA_PubApp)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'XA_select
        '
        resources.ApplyResources(Me.XA_select, "XA_select")
        Me.XA_select.Name = "XA_select"
        Me.XA_select.UseVisualStyleBackColor = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'XA_IP
        '
        resources.ApplyResources(Me.XA_IP, "XA_IP")
        Me.XA_IP.Name = "XA_IP"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'XA_domain
        '
        resources.ApplyResources(Me.XA_domain, "XA_domain")
        Me.XA_domain.Name = "XA_domain"
        '
        'XA_seamless
        '
        resources.ApplyResources(Me.XA_seamless, "XA_seamless")
        Me.XA_seamless.Name = "XA_seamless"
        Me.XA_seamless.UseVisualStyleBackColor = True
        '
        'XA_PubApp_select
        '
        resources.ApplyResources(Me.XA_PubApp_select, "XA_PubApp_select")
        Me.XA_PubApp_select.Name = "XA_PubApp_select"
        Me.XA_PubApp_select.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'XA_PubApp
        '
        resources.ApplyResources(Me.XA_PubApp, "XA_PubApp")
        Me.XA_PubApp.Name = "XA_PubApp"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.XD_select)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.XD_IP)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.XD_domain)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'XD_select
        '
        resources.ApplyResources(Me.XD_select, "XD_select")
        Me.XD_select.Name = "XD_select"
        Me.XD_select.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'XD_IP
        '
        resources.ApplyResources(Me.XD_IP, "XD_IP")
        Me.XD_IP.Name = "XD_IP"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'XD_domain
        '
        resources.ApplyResources(Me.XD_domain, "XD_domain")
        Me.XD_domain.Name = "XD_domain"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RDS_select)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.RDS_IP)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.RDS_Description)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.RDS_User)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.RDS_Password)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.RDS_domain)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'RDS_select
        '
        resources.ApplyResources(Me.RDS_select, "RDS_select")
        Me.RDS_select.Name = "RDS_select"
        Me.RDS_select.UseVisualStyleBackColor = True
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'RDS_IP
        '
        resources.ApplyResources(Me.RDS_IP, "RDS_IP")
        Me.RDS_IP.Name = "RDS_IP"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'RDS_Description
        '
        resources.ApplyResources(Me.RDS_Description, "RDS_Description")
        Me.RDS_Description.Name = "RDS_Description"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'RDS_User
        '
        resources.ApplyResources(Me.RDS_User, "RDS_User")
        Me.RDS_User.Name = "RDS_User"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'RDS_Password
        '
        resources.ApplyResources(Me.RDS_Password, "RDS_Password")
        Me.RDS_Password.Name = "RDS_Password"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'RDS_domain
        '
        resources.ApplyResources(Me.RDS_domain, "RDS_domain")
        Me.RDS_domain.Name = "RDS_domain"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.View_select)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.View_IP)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.View_domain)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'View_select
        '
        resources.ApplyResources(Me.View_select, "View_select")
        Me.View_select.Name = "View_select"
        Me.View_select.UseVisualStyleBackColor = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'View_IP
        '
        resources.ApplyResources(Me.View_IP, "View_IP")
        Me.View_IP.Name = "View_IP"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'View_domain
        '
        resources.ApplyResources(Me.View_domain, "View_domain")
        Me.View_domain.Name = "View_domain"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CB_select)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.CB_IP)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.CB_domain)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'CB_select
        '
        resources.ApplyResources(Me.CB_select, "CB_select")
        Me.CB_select.Name = "CB_select"
        Me.CB_select.UseVisualStyleBackColor = True
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'CB_IP
        '
        resources.ApplyResources(Me.CB_IP, "CB_IP")
        Me.CB_IP.Name = "CB_IP"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'CB_domain
        '
        resources.ApplyResources(Me.CB_domain, "CB_domain")
        Me.CB_domain.Name = "CB_domain"
        '
        'Finish_Button
        '
        resources.ApplyResources(Me.Finish_Button, "Finish_Button")
        Me.Finish_Button.Name = "Finish_Button"
        Me.Finish_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'Help_Button
        '
        resources.ApplyResources(Me.Help_Button, "Help_Button")
        Me.Help_Button.Name = "Help_Button"
        Me.Help_Button.UseVisualStyleBackColor = True
        '
        'WTOS_wizard
        '
        Me.AcceptButton = Me.Finish_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Finish_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.Help_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WTOS_wizard"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents privilege As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents keyboard As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents resolution As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents timeserver As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents timezone As System.Windows.Forms.ComboBox
    Friend WithEvents timemode As System.Windows.Forms.CheckBox
    Friend WithEvents XA_select As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents XA_IP As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents XA_domain As System.Windows.Forms.TextBox
    Friend WithEvents XA_seamless As System.Windows.Forms.CheckBox
    Friend WithEvents XA_PubApp_select As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents XA_PubApp As System.Windows.Forms.TextBox
    Friend WithEvents XD_select As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents XD_IP As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents XD_domain As System.Windows.Forms.TextBox
    Friend WithEvents RDS_select As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RDS_IP As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RDS_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RDS_User As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RDS_Password As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RDS_domain As System.Windows.Forms.TextBox
    Friend WithEvents View_select As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents View_IP As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents View_domain As System.Windows.Forms.TextBox
    Friend WithEvents CB_select As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CB_IP As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CB_domain As System.Windows.Forms.TextBox
    Friend WithEvents Finish_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Help_Button As System.Windows.Forms.Button
End Class
