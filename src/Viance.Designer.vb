Partial Class Viance
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Viance))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label673 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label440 = New System.Windows.Forms.Label
        Me.Label441 = New System.Windows.Forms.Label
        Me.Label442 = New System.Windows.Forms.Label
        Me.Label443 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GenerateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayLoadedFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayGeneratedFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.General1 = New System.Windows.Forms.TabPage
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label674 = New System.Windows.Forms.Label
        Me.Label675 = New System.Windows.Forms.Label
        Me.Label676 = New System.Windows.Forms.Label
        Me.ComboBox153 = New System.Windows.Forms.ComboBox
        Me.ComboBox154 = New System.Windows.Forms.ComboBox
        Me.ComboBox155 = New System.Windows.Forms.ComboBox
        Me.General2 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.ComboBox44 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox34 = New System.Windows.Forms.ComboBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.ComboBox35 = New System.Windows.Forms.ComboBox
        Me.ComboBox36 = New System.Windows.Forms.ComboBox
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.Display = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.Time = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.ComboBox54 = New System.Windows.Forms.ComboBox
        Me.ComboBox48 = New System.Windows.Forms.ComboBox
        Me.ComboBox53 = New System.Windows.Forms.ComboBox
        Me.ComboBox51 = New System.Windows.Forms.ComboBox
        Me.ComboBox55 = New System.Windows.Forms.ComboBox
        Me.ComboBox50 = New System.Windows.Forms.ComboBox
        Me.ComboBox52 = New System.Windows.Forms.ComboBox
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.ComboBox45 = New System.Windows.Forms.ComboBox
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.ComboBox49 = New System.Windows.Forms.ComboBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.Network = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.General = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Login = New System.Windows.Forms.TabPage
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.VNC = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.Printing = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.Local = New System.Windows.Forms.TabPage
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.LPD = New System.Windows.Forms.TabPage
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.JetDirect = New System.Windows.Forms.TabPage
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.TextBox203 = New System.Windows.Forms.TextBox
        Me.CheckBox91 = New System.Windows.Forms.CheckBox
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.General1.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.General2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Display.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Time.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Network.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.General.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Login.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.VNC.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Printing.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.Local.SuspendLayout()
        Me.LPD.SuspendLayout()
        Me.JetDirect.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label673
        '
        resources.ApplyResources(Me.Label673, "Label673")
        Me.Label673.Name = "Label673"
        Me.ToolTip1.SetToolTip(Me.Label673, resources.GetString("Label673.ToolTip"))
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Name = "Label126"
        Me.ToolTip1.SetToolTip(Me.Label126, resources.GetString("Label126.ToolTip"))
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.Name = "Label127"
        Me.ToolTip1.SetToolTip(Me.Label127, resources.GetString("Label127.ToolTip"))
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.Name = "Label128"
        Me.ToolTip1.SetToolTip(Me.Label128, resources.GetString("Label128.ToolTip"))
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.Name = "Label129"
        Me.ToolTip1.SetToolTip(Me.Label129, resources.GetString("Label129.ToolTip"))
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        Me.ToolTip1.SetToolTip(Me.Label65, resources.GetString("Label65.ToolTip"))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        Me.ToolTip1.SetToolTip(Me.Label56, resources.GetString("Label56.ToolTip"))
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        Me.ToolTip1.SetToolTip(Me.Label57, resources.GetString("Label57.ToolTip"))
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        Me.ToolTip1.SetToolTip(Me.Label58, resources.GetString("Label58.ToolTip"))
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.Name = "Label105"
        Me.ToolTip1.SetToolTip(Me.Label105, resources.GetString("Label105.ToolTip"))
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        Me.ToolTip1.SetToolTip(Me.Label76, resources.GetString("Label76.ToolTip"))
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.Name = "Label109"
        Me.ToolTip1.SetToolTip(Me.Label109, resources.GetString("Label109.ToolTip"))
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.Name = "Label113"
        Me.ToolTip1.SetToolTip(Me.Label113, resources.GetString("Label113.ToolTip"))
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.Name = "Label114"
        Me.ToolTip1.SetToolTip(Me.Label114, resources.GetString("Label114.ToolTip"))
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.Name = "Label115"
        Me.ToolTip1.SetToolTip(Me.Label115, resources.GetString("Label115.ToolTip"))
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Name = "Label68"
        Me.ToolTip1.SetToolTip(Me.Label68, resources.GetString("Label68.ToolTip"))
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        Me.ToolTip1.SetToolTip(Me.Label63, resources.GetString("Label63.ToolTip"))
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Name = "Label59"
        Me.ToolTip1.SetToolTip(Me.Label59, resources.GetString("Label59.ToolTip"))
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        Me.ToolTip1.SetToolTip(Me.Label37, resources.GetString("Label37.ToolTip"))
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        Me.ToolTip1.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip"))
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        Me.ToolTip1.SetToolTip(Me.Label39, resources.GetString("Label39.ToolTip"))
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        Me.ToolTip1.SetToolTip(Me.Label66, resources.GetString("Label66.ToolTip"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        Me.ToolTip1.SetToolTip(Me.Label41, resources.GetString("Label41.ToolTip"))
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        Me.ToolTip1.SetToolTip(Me.Label51, resources.GetString("Label51.ToolTip"))
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        Me.ToolTip1.SetToolTip(Me.Label50, resources.GetString("Label50.ToolTip"))
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        Me.ToolTip1.SetToolTip(Me.Label49, resources.GetString("Label49.ToolTip"))
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.Name = "Label145"
        Me.ToolTip1.SetToolTip(Me.Label145, resources.GetString("Label145.ToolTip"))
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.Name = "Label82"
        Me.ToolTip1.SetToolTip(Me.Label82, resources.GetString("Label82.ToolTip"))
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.Name = "Label83"
        Me.ToolTip1.SetToolTip(Me.Label83, resources.GetString("Label83.ToolTip"))
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.Name = "Label84"
        Me.ToolTip1.SetToolTip(Me.Label84, resources.GetString("Label84.ToolTip"))
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.Name = "Label85"
        Me.ToolTip1.SetToolTip(Me.Label85, resources.GetString("Label85.ToolTip"))
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.Name = "Label86"
        Me.ToolTip1.SetToolTip(Me.Label86, resources.GetString("Label86.ToolTip"))
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.Name = "Label81"
        Me.ToolTip1.SetToolTip(Me.Label81, resources.GetString("Label81.ToolTip"))
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.Name = "Label80"
        Me.ToolTip1.SetToolTip(Me.Label80, resources.GetString("Label80.ToolTip"))
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Name = "Label79"
        Me.ToolTip1.SetToolTip(Me.Label79, resources.GetString("Label79.ToolTip"))
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Name = "Label78"
        Me.ToolTip1.SetToolTip(Me.Label78, resources.GetString("Label78.ToolTip"))
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        Me.ToolTip1.SetToolTip(Me.Label77, resources.GetString("Label77.ToolTip"))
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        Me.ToolTip1.SetToolTip(Me.Label62, resources.GetString("Label62.ToolTip"))
        '
        'Label440
        '
        resources.ApplyResources(Me.Label440, "Label440")
        Me.Label440.Name = "Label440"
        Me.ToolTip1.SetToolTip(Me.Label440, resources.GetString("Label440.ToolTip"))
        '
        'Label441
        '
        resources.ApplyResources(Me.Label441, "Label441")
        Me.Label441.Name = "Label441"
        Me.ToolTip1.SetToolTip(Me.Label441, resources.GetString("Label441.ToolTip"))
        '
        'Label442
        '
        resources.ApplyResources(Me.Label442, "Label442")
        Me.Label442.Name = "Label442"
        Me.ToolTip1.SetToolTip(Me.Label442, resources.GetString("Label442.ToolTip"))
        '
        'Label443
        '
        resources.ApplyResources(Me.Label443, "Label443")
        Me.Label443.Name = "Label443"
        Me.ToolTip1.SetToolTip(Me.Label443, resources.GetString("Label443.ToolTip"))
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        Me.ToolTip1.SetToolTip(Me.Label55, resources.GetString("Label55.ToolTip"))
        '
        'MenuStrip1
        '
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.ToolTip1.SetToolTip(Me.MenuStrip1, resources.GetString("MenuStrip1.ToolTip"))
        '
        'FToolStripMenuItem
        '
        resources.ApplyResources(Me.FToolStripMenuItem, "FToolStripMenuItem")
        Me.FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.GenerateToolStripMenuItem, Me.BackToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FToolStripMenuItem.Name = "FToolStripMenuItem"
        '
        'NewToolStripMenuItem
        '
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        '
        'OpenToolStripMenuItem
        '
        resources.ApplyResources(Me.OpenToolStripMenuItem, "OpenToolStripMenuItem")
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        '
        'GenerateToolStripMenuItem
        '
        resources.ApplyResources(Me.GenerateToolStripMenuItem, "GenerateToolStripMenuItem")
        Me.GenerateToolStripMenuItem.Name = "GenerateToolStripMenuItem"
        '
        'BackToolStripMenuItem
        '
        resources.ApplyResources(Me.BackToolStripMenuItem, "BackToolStripMenuItem")
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        '
        'ExitToolStripMenuItem
        '
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        '
        'ViewToolStripMenuItem
        '
        resources.ApplyResources(Me.ViewToolStripMenuItem, "ViewToolStripMenuItem")
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisplayLoadedFileToolStripMenuItem, Me.DisplayGeneratedFileToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        '
        'DisplayLoadedFileToolStripMenuItem
        '
        resources.ApplyResources(Me.DisplayLoadedFileToolStripMenuItem, "DisplayLoadedFileToolStripMenuItem")
        Me.DisplayLoadedFileToolStripMenuItem.Name = "DisplayLoadedFileToolStripMenuItem"
        '
        'DisplayGeneratedFileToolStripMenuItem
        '
        resources.ApplyResources(Me.DisplayGeneratedFileToolStripMenuItem, "DisplayGeneratedFileToolStripMenuItem")
        Me.DisplayGeneratedFileToolStripMenuItem.Name = "DisplayGeneratedFileToolStripMenuItem"
        '
        'ExtrasToolStripMenuItem
        '
        resources.ApplyResources(Me.ExtrasToolStripMenuItem, "ExtrasToolStripMenuItem")
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        '
        'SettingsToolStripMenuItem
        '
        resources.ApplyResources(Me.SettingsToolStripMenuItem, "SettingsToolStripMenuItem")
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        '
        'HelpToolStripMenuItem
        '
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckForUpdatesToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        resources.ApplyResources(Me.CheckForUpdatesToolStripMenuItem, "CheckForUpdatesToolStripMenuItem")
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        '
        'FeedbackToolStripMenuItem
        '
        resources.ApplyResources(Me.FeedbackToolStripMenuItem, "FeedbackToolStripMenuItem")
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        '
        'AboutToolStripMenuItem
        '
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.General1)
        Me.TabControl1.Controls.Add(Me.General2)
        Me.TabControl1.Controls.Add(Me.Display)
        Me.TabControl1.Controls.Add(Me.Time)
        Me.TabControl1.Controls.Add(Me.Network)
        Me.TabControl1.Controls.Add(Me.Printing)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        '
        'General1
        '
        resources.ApplyResources(Me.General1, "General1")
        Me.General1.Controls.Add(Me.GroupBox19)
        Me.General1.Controls.Add(Me.GroupBox18)
        Me.General1.Controls.Add(Me.GroupBox16)
        Me.General1.Name = "General1"
        Me.ToolTip1.SetToolTip(Me.General1, resources.GetString("General1.ToolTip"))
        Me.General1.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Controls.Add(Me.TextBox9)
        Me.GroupBox19.Controls.Add(Me.Label66)
        Me.GroupBox19.Controls.Add(Me.Label4)
        Me.GroupBox19.Controls.Add(Me.TextBox3)
        Me.GroupBox19.Controls.Add(Me.Label41)
        Me.GroupBox19.Controls.Add(Me.CheckBox15)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox19, resources.GetString("GroupBox19.ToolTip"))
        '
        'TextBox9
        '
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        Me.ToolTip1.SetToolTip(Me.TextBox9, resources.GetString("TextBox9.ToolTip"))
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.ToolTip1.SetToolTip(Me.TextBox3, resources.GetString("TextBox3.ToolTip"))
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.Name = "CheckBox15"
        Me.ToolTip1.SetToolTip(Me.CheckBox15, resources.GetString("CheckBox15.ToolTip"))
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Controls.Add(Me.Label2)
        Me.GroupBox18.Controls.Add(Me.Label3)
        Me.GroupBox18.Controls.Add(Me.TextBox1)
        Me.GroupBox18.Controls.Add(Me.TextBox2)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox18, resources.GetString("GroupBox18.ToolTip"))
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.ToolTip1.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip"))
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.ToolTip1.SetToolTip(Me.TextBox2, resources.GetString("TextBox2.ToolTip"))
        '
        'GroupBox16
        '
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Controls.Add(Me.Label673)
        Me.GroupBox16.Controls.Add(Me.Label674)
        Me.GroupBox16.Controls.Add(Me.Label675)
        Me.GroupBox16.Controls.Add(Me.Label676)
        Me.GroupBox16.Controls.Add(Me.ComboBox153)
        Me.GroupBox16.Controls.Add(Me.ComboBox154)
        Me.GroupBox16.Controls.Add(Me.ComboBox155)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox16, resources.GetString("GroupBox16.ToolTip"))
        '
        'Label674
        '
        resources.ApplyResources(Me.Label674, "Label674")
        Me.Label674.Name = "Label674"
        Me.ToolTip1.SetToolTip(Me.Label674, resources.GetString("Label674.ToolTip"))
        '
        'Label675
        '
        resources.ApplyResources(Me.Label675, "Label675")
        Me.Label675.Name = "Label675"
        Me.ToolTip1.SetToolTip(Me.Label675, resources.GetString("Label675.ToolTip"))
        '
        'Label676
        '
        resources.ApplyResources(Me.Label676, "Label676")
        Me.Label676.Name = "Label676"
        Me.ToolTip1.SetToolTip(Me.Label676, resources.GetString("Label676.ToolTip"))
        '
        'ComboBox153
        '
        resources.ApplyResources(Me.ComboBox153, "ComboBox153")
        Me.ComboBox153.FormattingEnabled = True
        Me.ComboBox153.Items.AddRange(New Object() {resources.GetString("ComboBox153.Items"), resources.GetString("ComboBox153.Items1"), resources.GetString("ComboBox153.Items2"), resources.GetString("ComboBox153.Items3")})
        Me.ComboBox153.Name = "ComboBox153"
        Me.ToolTip1.SetToolTip(Me.ComboBox153, resources.GetString("ComboBox153.ToolTip"))
        '
        'ComboBox154
        '
        resources.ApplyResources(Me.ComboBox154, "ComboBox154")
        Me.ComboBox154.FormattingEnabled = True
        Me.ComboBox154.Items.AddRange(New Object() {resources.GetString("ComboBox154.Items"), resources.GetString("ComboBox154.Items1"), resources.GetString("ComboBox154.Items2"), resources.GetString("ComboBox154.Items3")})
        Me.ComboBox154.Name = "ComboBox154"
        Me.ToolTip1.SetToolTip(Me.ComboBox154, resources.GetString("ComboBox154.ToolTip"))
        '
        'ComboBox155
        '
        resources.ApplyResources(Me.ComboBox155, "ComboBox155")
        Me.ComboBox155.FormattingEnabled = True
        Me.ComboBox155.Items.AddRange(New Object() {resources.GetString("ComboBox155.Items"), resources.GetString("ComboBox155.Items1"), resources.GetString("ComboBox155.Items2"), resources.GetString("ComboBox155.Items3")})
        Me.ComboBox155.Name = "ComboBox155"
        Me.ToolTip1.SetToolTip(Me.ComboBox155, resources.GetString("ComboBox155.ToolTip"))
        '
        'General2
        '
        resources.ApplyResources(Me.General2, "General2")
        Me.General2.Controls.Add(Me.GroupBox3)
        Me.General2.Controls.Add(Me.GroupBox5)
        Me.General2.Controls.Add(Me.GroupBox6)
        Me.General2.Controls.Add(Me.GroupBox1)
        Me.General2.Controls.Add(Me.GroupBox2)
        Me.General2.Name = "General2"
        Me.ToolTip1.SetToolTip(Me.General2, resources.GetString("General2.ToolTip"))
        Me.General2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Controls.Add(Me.CheckBox12)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'NumericUpDown4
        '
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.ToolTip1.SetToolTip(Me.NumericUpDown4, resources.GetString("NumericUpDown4.ToolTip"))
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.ToolTip1.SetToolTip(Me.NumericUpDown1, resources.GetString("NumericUpDown1.ToolTip"))
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.Name = "CheckBox12"
        Me.ToolTip1.SetToolTip(Me.CheckBox12, resources.GetString("CheckBox12.ToolTip"))
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.TextBox33)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox5, resources.GetString("GroupBox5.ToolTip"))
        '
        'TextBox33
        '
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.TextBox33.Name = "TextBox33"
        Me.ToolTip1.SetToolTip(Me.TextBox33, resources.GetString("TextBox33.ToolTip"))
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.TextBox34)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        '
        'TextBox34
        '
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        Me.TextBox34.Name = "TextBox34"
        Me.ToolTip1.SetToolTip(Me.TextBox34, resources.GetString("TextBox34.ToolTip"))
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.ComboBox28)
        Me.GroupBox1.Controls.Add(Me.Label109)
        Me.GroupBox1.Controls.Add(Me.Label113)
        Me.GroupBox1.Controls.Add(Me.Label114)
        Me.GroupBox1.Controls.Add(Me.Label115)
        Me.GroupBox1.Controls.Add(Me.ComboBox41)
        Me.GroupBox1.Controls.Add(Me.ComboBox42)
        Me.GroupBox1.Controls.Add(Me.ComboBox43)
        Me.GroupBox1.Controls.Add(Me.ComboBox44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'NumericUpDown3
        '
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.ToolTip1.SetToolTip(Me.NumericUpDown3, resources.GetString("NumericUpDown3.ToolTip"))
        '
        'ComboBox28
        '
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {resources.GetString("ComboBox28.Items"), resources.GetString("ComboBox28.Items1"), resources.GetString("ComboBox28.Items2"), resources.GetString("ComboBox28.Items3"), resources.GetString("ComboBox28.Items4"), resources.GetString("ComboBox28.Items5"), resources.GetString("ComboBox28.Items6"), resources.GetString("ComboBox28.Items7"), resources.GetString("ComboBox28.Items8"), resources.GetString("ComboBox28.Items9"), resources.GetString("ComboBox28.Items10"), resources.GetString("ComboBox28.Items11"), resources.GetString("ComboBox28.Items12"), resources.GetString("ComboBox28.Items13"), resources.GetString("ComboBox28.Items14"), resources.GetString("ComboBox28.Items15"), resources.GetString("ComboBox28.Items16"), resources.GetString("ComboBox28.Items17"), resources.GetString("ComboBox28.Items18"), resources.GetString("ComboBox28.Items19"), resources.GetString("ComboBox28.Items20"), resources.GetString("ComboBox28.Items21"), resources.GetString("ComboBox28.Items22"), resources.GetString("ComboBox28.Items23"), resources.GetString("ComboBox28.Items24"), resources.GetString("ComboBox28.Items25"), resources.GetString("ComboBox28.Items26"), resources.GetString("ComboBox28.Items27"), resources.GetString("ComboBox28.Items28"), resources.GetString("ComboBox28.Items29"), resources.GetString("ComboBox28.Items30"), resources.GetString("ComboBox28.Items31"), resources.GetString("ComboBox28.Items32"), resources.GetString("ComboBox28.Items33"), resources.GetString("ComboBox28.Items34"), resources.GetString("ComboBox28.Items35")})
        Me.ComboBox28.Name = "ComboBox28"
        Me.ToolTip1.SetToolTip(Me.ComboBox28, resources.GetString("ComboBox28.ToolTip"))
        '
        'ComboBox41
        '
        resources.ApplyResources(Me.ComboBox41, "ComboBox41")
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {resources.GetString("ComboBox41.Items"), resources.GetString("ComboBox41.Items1"), resources.GetString("ComboBox41.Items2")})
        Me.ComboBox41.Name = "ComboBox41"
        Me.ToolTip1.SetToolTip(Me.ComboBox41, resources.GetString("ComboBox41.ToolTip"))
        '
        'ComboBox42
        '
        resources.ApplyResources(Me.ComboBox42, "ComboBox42")
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {resources.GetString("ComboBox42.Items"), resources.GetString("ComboBox42.Items1")})
        Me.ComboBox42.Name = "ComboBox42"
        Me.ToolTip1.SetToolTip(Me.ComboBox42, resources.GetString("ComboBox42.ToolTip"))
        '
        'ComboBox43
        '
        resources.ApplyResources(Me.ComboBox43, "ComboBox43")
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {resources.GetString("ComboBox43.Items"), resources.GetString("ComboBox43.Items1"), resources.GetString("ComboBox43.Items2"), resources.GetString("ComboBox43.Items3"), resources.GetString("ComboBox43.Items4"), resources.GetString("ComboBox43.Items5"), resources.GetString("ComboBox43.Items6"), resources.GetString("ComboBox43.Items7")})
        Me.ComboBox43.Name = "ComboBox43"
        Me.ToolTip1.SetToolTip(Me.ComboBox43, resources.GetString("ComboBox43.ToolTip"))
        '
        'ComboBox44
        '
        resources.ApplyResources(Me.ComboBox44, "ComboBox44")
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {resources.GetString("ComboBox44.Items"), resources.GetString("ComboBox44.Items1"), resources.GetString("ComboBox44.Items2")})
        Me.ComboBox44.Name = "ComboBox44"
        Me.ToolTip1.SetToolTip(Me.ComboBox44, resources.GetString("ComboBox44.ToolTip"))
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Label105)
        Me.GroupBox2.Controls.Add(Me.ComboBox34)
        Me.GroupBox2.Controls.Add(Me.Label106)
        Me.GroupBox2.Controls.Add(Me.Label107)
        Me.GroupBox2.Controls.Add(Me.Label108)
        Me.GroupBox2.Controls.Add(Me.Label110)
        Me.GroupBox2.Controls.Add(Me.Label111)
        Me.GroupBox2.Controls.Add(Me.ComboBox35)
        Me.GroupBox2.Controls.Add(Me.ComboBox36)
        Me.GroupBox2.Controls.Add(Me.ComboBox37)
        Me.GroupBox2.Controls.Add(Me.ComboBox38)
        Me.GroupBox2.Controls.Add(Me.ComboBox39)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'ComboBox34
        '
        resources.ApplyResources(Me.ComboBox34, "ComboBox34")
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {resources.GetString("ComboBox34.Items"), resources.GetString("ComboBox34.Items1"), resources.GetString("ComboBox34.Items2"), resources.GetString("ComboBox34.Items3")})
        Me.ComboBox34.Name = "ComboBox34"
        Me.ToolTip1.SetToolTip(Me.ComboBox34, resources.GetString("ComboBox34.ToolTip"))
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.Name = "Label106"
        Me.ToolTip1.SetToolTip(Me.Label106, resources.GetString("Label106.ToolTip"))
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.Name = "Label107"
        Me.ToolTip1.SetToolTip(Me.Label107, resources.GetString("Label107.ToolTip"))
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.Name = "Label108"
        Me.ToolTip1.SetToolTip(Me.Label108, resources.GetString("Label108.ToolTip"))
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.Name = "Label110"
        Me.ToolTip1.SetToolTip(Me.Label110, resources.GetString("Label110.ToolTip"))
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.Name = "Label111"
        Me.ToolTip1.SetToolTip(Me.Label111, resources.GetString("Label111.ToolTip"))
        '
        'ComboBox35
        '
        resources.ApplyResources(Me.ComboBox35, "ComboBox35")
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {resources.GetString("ComboBox35.Items"), resources.GetString("ComboBox35.Items1"), resources.GetString("ComboBox35.Items2"), resources.GetString("ComboBox35.Items3"), resources.GetString("ComboBox35.Items4"), resources.GetString("ComboBox35.Items5"), resources.GetString("ComboBox35.Items6"), resources.GetString("ComboBox35.Items7")})
        Me.ComboBox35.Name = "ComboBox35"
        Me.ToolTip1.SetToolTip(Me.ComboBox35, resources.GetString("ComboBox35.ToolTip"))
        '
        'ComboBox36
        '
        resources.ApplyResources(Me.ComboBox36, "ComboBox36")
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {resources.GetString("ComboBox36.Items"), resources.GetString("ComboBox36.Items1"), resources.GetString("ComboBox36.Items2")})
        Me.ComboBox36.Name = "ComboBox36"
        Me.ToolTip1.SetToolTip(Me.ComboBox36, resources.GetString("ComboBox36.ToolTip"))
        '
        'ComboBox37
        '
        resources.ApplyResources(Me.ComboBox37, "ComboBox37")
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {resources.GetString("ComboBox37.Items"), resources.GetString("ComboBox37.Items1"), resources.GetString("ComboBox37.Items2")})
        Me.ComboBox37.Name = "ComboBox37"
        Me.ToolTip1.SetToolTip(Me.ComboBox37, resources.GetString("ComboBox37.ToolTip"))
        '
        'ComboBox38
        '
        resources.ApplyResources(Me.ComboBox38, "ComboBox38")
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {resources.GetString("ComboBox38.Items"), resources.GetString("ComboBox38.Items1"), resources.GetString("ComboBox38.Items2"), resources.GetString("ComboBox38.Items3")})
        Me.ComboBox38.Name = "ComboBox38"
        Me.ToolTip1.SetToolTip(Me.ComboBox38, resources.GetString("ComboBox38.ToolTip"))
        '
        'ComboBox39
        '
        resources.ApplyResources(Me.ComboBox39, "ComboBox39")
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {resources.GetString("ComboBox39.Items"), resources.GetString("ComboBox39.Items1"), resources.GetString("ComboBox39.Items2"), resources.GetString("ComboBox39.Items3")})
        Me.ComboBox39.Name = "ComboBox39"
        Me.ToolTip1.SetToolTip(Me.ComboBox39, resources.GetString("ComboBox39.ToolTip"))
        '
        'Display
        '
        resources.ApplyResources(Me.Display, "Display")
        Me.Display.Controls.Add(Me.GroupBox10)
        Me.Display.Controls.Add(Me.GroupBox8)
        Me.Display.Name = "Display"
        Me.ToolTip1.SetToolTip(Me.Display, resources.GetString("Display.ToolTip"))
        Me.Display.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.Label145)
        Me.GroupBox10.Controls.Add(Me.ComboBox4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox10, resources.GetString("GroupBox10.ToolTip"))
        '
        'ComboBox4
        '
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1")})
        Me.ComboBox4.Name = "ComboBox4"
        Me.ToolTip1.SetToolTip(Me.ComboBox4, resources.GetString("ComboBox4.ToolTip"))
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.Label68)
        Me.GroupBox8.Controls.Add(Me.ComboBox24)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        '
        'ComboBox24
        '
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {resources.GetString("ComboBox24.Items"), resources.GetString("ComboBox24.Items1"), resources.GetString("ComboBox24.Items2"), resources.GetString("ComboBox24.Items3"), resources.GetString("ComboBox24.Items4"), resources.GetString("ComboBox24.Items5"), resources.GetString("ComboBox24.Items6")})
        Me.ComboBox24.Name = "ComboBox24"
        Me.ToolTip1.SetToolTip(Me.ComboBox24, resources.GetString("ComboBox24.ToolTip"))
        '
        'Time
        '
        resources.ApplyResources(Me.Time, "Time")
        Me.Time.Controls.Add(Me.GroupBox20)
        Me.Time.Name = "Time"
        Me.ToolTip1.SetToolTip(Me.Time, resources.GetString("Time.ToolTip"))
        Me.Time.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Controls.Add(Me.ComboBox54)
        Me.GroupBox20.Controls.Add(Me.ComboBox48)
        Me.GroupBox20.Controls.Add(Me.ComboBox53)
        Me.GroupBox20.Controls.Add(Me.ComboBox51)
        Me.GroupBox20.Controls.Add(Me.ComboBox55)
        Me.GroupBox20.Controls.Add(Me.ComboBox50)
        Me.GroupBox20.Controls.Add(Me.ComboBox52)
        Me.GroupBox20.Controls.Add(Me.ComboBox27)
        Me.GroupBox20.Controls.Add(Me.Label29)
        Me.GroupBox20.Controls.Add(Me.ComboBox31)
        Me.GroupBox20.Controls.Add(Me.Label1)
        Me.GroupBox20.Controls.Add(Me.ComboBox40)
        Me.GroupBox20.Controls.Add(Me.Label56)
        Me.GroupBox20.Controls.Add(Me.ComboBox45)
        Me.GroupBox20.Controls.Add(Me.ComboBox25)
        Me.GroupBox20.Controls.Add(Me.ComboBox14)
        Me.GroupBox20.Controls.Add(Me.ComboBox18)
        Me.GroupBox20.Controls.Add(Me.ComboBox16)
        Me.GroupBox20.Controls.Add(Me.Label57)
        Me.GroupBox20.Controls.Add(Me.ComboBox12)
        Me.GroupBox20.Controls.Add(Me.ComboBox49)
        Me.GroupBox20.Controls.Add(Me.ComboBox17)
        Me.GroupBox20.Controls.Add(Me.ComboBox13)
        Me.GroupBox20.Controls.Add(Me.ComboBox10)
        Me.GroupBox20.Controls.Add(Me.Label58)
        Me.GroupBox20.Controls.Add(Me.ComboBox26)
        Me.GroupBox20.Controls.Add(Me.TextBox24)
        Me.GroupBox20.Controls.Add(Me.ComboBox15)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox20, resources.GetString("GroupBox20.ToolTip"))
        '
        'ComboBox54
        '
        resources.ApplyResources(Me.ComboBox54, "ComboBox54")
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {resources.GetString("ComboBox54.Items"), resources.GetString("ComboBox54.Items1"), resources.GetString("ComboBox54.Items2")})
        Me.ComboBox54.Name = "ComboBox54"
        Me.ToolTip1.SetToolTip(Me.ComboBox54, resources.GetString("ComboBox54.ToolTip"))
        '
        'ComboBox48
        '
        resources.ApplyResources(Me.ComboBox48, "ComboBox48")
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {resources.GetString("ComboBox48.Items"), resources.GetString("ComboBox48.Items1"), resources.GetString("ComboBox48.Items2"), resources.GetString("ComboBox48.Items3"), resources.GetString("ComboBox48.Items4"), resources.GetString("ComboBox48.Items5"), resources.GetString("ComboBox48.Items6"), resources.GetString("ComboBox48.Items7"), resources.GetString("ComboBox48.Items8"), resources.GetString("ComboBox48.Items9"), resources.GetString("ComboBox48.Items10"), resources.GetString("ComboBox48.Items11")})
        Me.ComboBox48.Name = "ComboBox48"
        Me.ToolTip1.SetToolTip(Me.ComboBox48, resources.GetString("ComboBox48.ToolTip"))
        '
        'ComboBox53
        '
        resources.ApplyResources(Me.ComboBox53, "ComboBox53")
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Items.AddRange(New Object() {resources.GetString("ComboBox53.Items"), resources.GetString("ComboBox53.Items1")})
        Me.ComboBox53.Name = "ComboBox53"
        Me.ToolTip1.SetToolTip(Me.ComboBox53, resources.GetString("ComboBox53.ToolTip"))
        '
        'ComboBox51
        '
        resources.ApplyResources(Me.ComboBox51, "ComboBox51")
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {resources.GetString("ComboBox51.Items"), resources.GetString("ComboBox51.Items1")})
        Me.ComboBox51.Name = "ComboBox51"
        Me.ToolTip1.SetToolTip(Me.ComboBox51, resources.GetString("ComboBox51.ToolTip"))
        '
        'ComboBox55
        '
        resources.ApplyResources(Me.ComboBox55, "ComboBox55")
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {resources.GetString("ComboBox55.Items"), resources.GetString("ComboBox55.Items1"), resources.GetString("ComboBox55.Items2")})
        Me.ComboBox55.Name = "ComboBox55"
        Me.ToolTip1.SetToolTip(Me.ComboBox55, resources.GetString("ComboBox55.ToolTip"))
        '
        'ComboBox50
        '
        resources.ApplyResources(Me.ComboBox50, "ComboBox50")
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {resources.GetString("ComboBox50.Items"), resources.GetString("ComboBox50.Items1")})
        Me.ComboBox50.Name = "ComboBox50"
        Me.ToolTip1.SetToolTip(Me.ComboBox50, resources.GetString("ComboBox50.ToolTip"))
        '
        'ComboBox52
        '
        resources.ApplyResources(Me.ComboBox52, "ComboBox52")
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {resources.GetString("ComboBox52.Items"), resources.GetString("ComboBox52.Items1"), resources.GetString("ComboBox52.Items2"), resources.GetString("ComboBox52.Items3")})
        Me.ComboBox52.Name = "ComboBox52"
        Me.ToolTip1.SetToolTip(Me.ComboBox52, resources.GetString("ComboBox52.ToolTip"))
        '
        'ComboBox27
        '
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {resources.GetString("ComboBox27.Items"), resources.GetString("ComboBox27.Items1"), resources.GetString("ComboBox27.Items2"), resources.GetString("ComboBox27.Items3"), resources.GetString("ComboBox27.Items4"), resources.GetString("ComboBox27.Items5"), resources.GetString("ComboBox27.Items6"), resources.GetString("ComboBox27.Items7"), resources.GetString("ComboBox27.Items8"), resources.GetString("ComboBox27.Items9"), resources.GetString("ComboBox27.Items10"), resources.GetString("ComboBox27.Items11"), resources.GetString("ComboBox27.Items12"), resources.GetString("ComboBox27.Items13"), resources.GetString("ComboBox27.Items14"), resources.GetString("ComboBox27.Items15"), resources.GetString("ComboBox27.Items16"), resources.GetString("ComboBox27.Items17"), resources.GetString("ComboBox27.Items18"), resources.GetString("ComboBox27.Items19"), resources.GetString("ComboBox27.Items20"), resources.GetString("ComboBox27.Items21"), resources.GetString("ComboBox27.Items22"), resources.GetString("ComboBox27.Items23"), resources.GetString("ComboBox27.Items24"), resources.GetString("ComboBox27.Items25"), resources.GetString("ComboBox27.Items26"), resources.GetString("ComboBox27.Items27"), resources.GetString("ComboBox27.Items28"), resources.GetString("ComboBox27.Items29"), resources.GetString("ComboBox27.Items30"), resources.GetString("ComboBox27.Items31"), resources.GetString("ComboBox27.Items32"), resources.GetString("ComboBox27.Items33"), resources.GetString("ComboBox27.Items34"), resources.GetString("ComboBox27.Items35"), resources.GetString("ComboBox27.Items36"), resources.GetString("ComboBox27.Items37"), resources.GetString("ComboBox27.Items38"), resources.GetString("ComboBox27.Items39")})
        Me.ComboBox27.Name = "ComboBox27"
        Me.ToolTip1.SetToolTip(Me.ComboBox27, resources.GetString("ComboBox27.ToolTip"))
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        Me.ToolTip1.SetToolTip(Me.Label29, resources.GetString("Label29.ToolTip"))
        '
        'ComboBox31
        '
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {resources.GetString("ComboBox31.Items"), resources.GetString("ComboBox31.Items1"), resources.GetString("ComboBox31.Items2"), resources.GetString("ComboBox31.Items3"), resources.GetString("ComboBox31.Items4"), resources.GetString("ComboBox31.Items5"), resources.GetString("ComboBox31.Items6"), resources.GetString("ComboBox31.Items7"), resources.GetString("ComboBox31.Items8"), resources.GetString("ComboBox31.Items9"), resources.GetString("ComboBox31.Items10")})
        Me.ComboBox31.Name = "ComboBox31"
        Me.ToolTip1.SetToolTip(Me.ComboBox31, resources.GetString("ComboBox31.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'ComboBox40
        '
        resources.ApplyResources(Me.ComboBox40, "ComboBox40")
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {resources.GetString("ComboBox40.Items"), resources.GetString("ComboBox40.Items1"), resources.GetString("ComboBox40.Items2"), resources.GetString("ComboBox40.Items3"), resources.GetString("ComboBox40.Items4"), resources.GetString("ComboBox40.Items5"), resources.GetString("ComboBox40.Items6"), resources.GetString("ComboBox40.Items7"), resources.GetString("ComboBox40.Items8"), resources.GetString("ComboBox40.Items9"), resources.GetString("ComboBox40.Items10"), resources.GetString("ComboBox40.Items11"), resources.GetString("ComboBox40.Items12"), resources.GetString("ComboBox40.Items13"), resources.GetString("ComboBox40.Items14"), resources.GetString("ComboBox40.Items15"), resources.GetString("ComboBox40.Items16"), resources.GetString("ComboBox40.Items17"), resources.GetString("ComboBox40.Items18"), resources.GetString("ComboBox40.Items19"), resources.GetString("ComboBox40.Items20"), resources.GetString("ComboBox40.Items21"), resources.GetString("ComboBox40.Items22"), resources.GetString("ComboBox40.Items23"), resources.GetString("ComboBox40.Items24"), resources.GetString("ComboBox40.Items25"), resources.GetString("ComboBox40.Items26"), resources.GetString("ComboBox40.Items27"), resources.GetString("ComboBox40.Items28"), resources.GetString("ComboBox40.Items29"), resources.GetString("ComboBox40.Items30"), resources.GetString("ComboBox40.Items31"), resources.GetString("ComboBox40.Items32"), resources.GetString("ComboBox40.Items33"), resources.GetString("ComboBox40.Items34"), resources.GetString("ComboBox40.Items35"), resources.GetString("ComboBox40.Items36"), resources.GetString("ComboBox40.Items37"), resources.GetString("ComboBox40.Items38"), resources.GetString("ComboBox40.Items39"), resources.GetString("ComboBox40.Items40"), resources.GetString("ComboBox40.Items41"), resources.GetString("ComboBox40.Items42"), resources.GetString("ComboBox40.Items43"), resources.GetString("ComboBox40.Items44"), resources.GetString("ComboBox40.Items45"), resources.GetString("ComboBox40.Items46"), resources.GetString("ComboBox40.Items47"), resources.GetString("ComboBox40.Items48"), resources.GetString("ComboBox40.Items49"), resources.GetString("ComboBox40.Items50"), resources.GetString("ComboBox40.Items51"), resources.GetString("ComboBox40.Items52"), resources.GetString("ComboBox40.Items53"), resources.GetString("ComboBox40.Items54"), resources.GetString("ComboBox40.Items55"), resources.GetString("ComboBox40.Items56"), resources.GetString("ComboBox40.Items57")})
        Me.ComboBox40.Name = "ComboBox40"
        Me.ToolTip1.SetToolTip(Me.ComboBox40, resources.GetString("ComboBox40.ToolTip"))
        '
        'ComboBox45
        '
        resources.ApplyResources(Me.ComboBox45, "ComboBox45")
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {resources.GetString("ComboBox45.Items"), resources.GetString("ComboBox45.Items1"), resources.GetString("ComboBox45.Items2"), resources.GetString("ComboBox45.Items3"), resources.GetString("ComboBox45.Items4"), resources.GetString("ComboBox45.Items5"), resources.GetString("ComboBox45.Items6"), resources.GetString("ComboBox45.Items7"), resources.GetString("ComboBox45.Items8")})
        Me.ComboBox45.Name = "ComboBox45"
        Me.ToolTip1.SetToolTip(Me.ComboBox45, resources.GetString("ComboBox45.ToolTip"))
        '
        'ComboBox25
        '
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {resources.GetString("ComboBox25.Items"), resources.GetString("ComboBox25.Items1"), resources.GetString("ComboBox25.Items2"), resources.GetString("ComboBox25.Items3"), resources.GetString("ComboBox25.Items4"), resources.GetString("ComboBox25.Items5"), resources.GetString("ComboBox25.Items6"), resources.GetString("ComboBox25.Items7"), resources.GetString("ComboBox25.Items8"), resources.GetString("ComboBox25.Items9"), resources.GetString("ComboBox25.Items10"), resources.GetString("ComboBox25.Items11"), resources.GetString("ComboBox25.Items12"), resources.GetString("ComboBox25.Items13"), resources.GetString("ComboBox25.Items14"), resources.GetString("ComboBox25.Items15"), resources.GetString("ComboBox25.Items16"), resources.GetString("ComboBox25.Items17"), resources.GetString("ComboBox25.Items18"), resources.GetString("ComboBox25.Items19"), resources.GetString("ComboBox25.Items20"), resources.GetString("ComboBox25.Items21"), resources.GetString("ComboBox25.Items22")})
        Me.ComboBox25.Name = "ComboBox25"
        Me.ToolTip1.SetToolTip(Me.ComboBox25, resources.GetString("ComboBox25.ToolTip"))
        '
        'ComboBox14
        '
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items"), resources.GetString("ComboBox14.Items1"), resources.GetString("ComboBox14.Items2"), resources.GetString("ComboBox14.Items3"), resources.GetString("ComboBox14.Items4"), resources.GetString("ComboBox14.Items5"), resources.GetString("ComboBox14.Items6"), resources.GetString("ComboBox14.Items7"), resources.GetString("ComboBox14.Items8"), resources.GetString("ComboBox14.Items9"), resources.GetString("ComboBox14.Items10"), resources.GetString("ComboBox14.Items11"), resources.GetString("ComboBox14.Items12"), resources.GetString("ComboBox14.Items13"), resources.GetString("ComboBox14.Items14"), resources.GetString("ComboBox14.Items15"), resources.GetString("ComboBox14.Items16"), resources.GetString("ComboBox14.Items17"), resources.GetString("ComboBox14.Items18"), resources.GetString("ComboBox14.Items19"), resources.GetString("ComboBox14.Items20"), resources.GetString("ComboBox14.Items21"), resources.GetString("ComboBox14.Items22"), resources.GetString("ComboBox14.Items23"), resources.GetString("ComboBox14.Items24"), resources.GetString("ComboBox14.Items25"), resources.GetString("ComboBox14.Items26"), resources.GetString("ComboBox14.Items27"), resources.GetString("ComboBox14.Items28"), resources.GetString("ComboBox14.Items29"), resources.GetString("ComboBox14.Items30"), resources.GetString("ComboBox14.Items31"), resources.GetString("ComboBox14.Items32"), resources.GetString("ComboBox14.Items33"), resources.GetString("ComboBox14.Items34"), resources.GetString("ComboBox14.Items35")})
        Me.ComboBox14.Name = "ComboBox14"
        Me.ToolTip1.SetToolTip(Me.ComboBox14, resources.GetString("ComboBox14.ToolTip"))
        '
        'ComboBox18
        '
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {resources.GetString("ComboBox18.Items"), resources.GetString("ComboBox18.Items1"), resources.GetString("ComboBox18.Items2"), resources.GetString("ComboBox18.Items3"), resources.GetString("ComboBox18.Items4"), resources.GetString("ComboBox18.Items5"), resources.GetString("ComboBox18.Items6"), resources.GetString("ComboBox18.Items7"), resources.GetString("ComboBox18.Items8"), resources.GetString("ComboBox18.Items9"), resources.GetString("ComboBox18.Items10"), resources.GetString("ComboBox18.Items11")})
        Me.ComboBox18.Name = "ComboBox18"
        Me.ToolTip1.SetToolTip(Me.ComboBox18, resources.GetString("ComboBox18.ToolTip"))
        '
        'ComboBox16
        '
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items")})
        Me.ComboBox16.Name = "ComboBox16"
        Me.ToolTip1.SetToolTip(Me.ComboBox16, resources.GetString("ComboBox16.ToolTip"))
        '
        'ComboBox12
        '
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {resources.GetString("ComboBox12.Items"), resources.GetString("ComboBox12.Items1"), resources.GetString("ComboBox12.Items2"), resources.GetString("ComboBox12.Items3"), resources.GetString("ComboBox12.Items4"), resources.GetString("ComboBox12.Items5"), resources.GetString("ComboBox12.Items6"), resources.GetString("ComboBox12.Items7"), resources.GetString("ComboBox12.Items8"), resources.GetString("ComboBox12.Items9")})
        Me.ComboBox12.Name = "ComboBox12"
        Me.ToolTip1.SetToolTip(Me.ComboBox12, resources.GetString("ComboBox12.ToolTip"))
        '
        'ComboBox49
        '
        resources.ApplyResources(Me.ComboBox49, "ComboBox49")
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {resources.GetString("ComboBox49.Items"), resources.GetString("ComboBox49.Items1"), resources.GetString("ComboBox49.Items2"), resources.GetString("ComboBox49.Items3"), resources.GetString("ComboBox49.Items4"), resources.GetString("ComboBox49.Items5"), resources.GetString("ComboBox49.Items6"), resources.GetString("ComboBox49.Items7")})
        Me.ComboBox49.Name = "ComboBox49"
        Me.ToolTip1.SetToolTip(Me.ComboBox49, resources.GetString("ComboBox49.ToolTip"))
        '
        'ComboBox17
        '
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {resources.GetString("ComboBox17.Items"), resources.GetString("ComboBox17.Items1"), resources.GetString("ComboBox17.Items2"), resources.GetString("ComboBox17.Items3"), resources.GetString("ComboBox17.Items4"), resources.GetString("ComboBox17.Items5"), resources.GetString("ComboBox17.Items6"), resources.GetString("ComboBox17.Items7"), resources.GetString("ComboBox17.Items8"), resources.GetString("ComboBox17.Items9"), resources.GetString("ComboBox17.Items10"), resources.GetString("ComboBox17.Items11"), resources.GetString("ComboBox17.Items12"), resources.GetString("ComboBox17.Items13"), resources.GetString("ComboBox17.Items14"), resources.GetString("ComboBox17.Items15"), resources.GetString("ComboBox17.Items16"), resources.GetString("ComboBox17.Items17"), resources.GetString("ComboBox17.Items18"), resources.GetString("ComboBox17.Items19"), resources.GetString("ComboBox17.Items20"), resources.GetString("ComboBox17.Items21"), resources.GetString("ComboBox17.Items22"), resources.GetString("ComboBox17.Items23"), resources.GetString("ComboBox17.Items24"), resources.GetString("ComboBox17.Items25"), resources.GetString("ComboBox17.Items26"), resources.GetString("ComboBox17.Items27"), resources.GetString("ComboBox17.Items28"), resources.GetString("ComboBox17.Items29"), resources.GetString("ComboBox17.Items30"), resources.GetString("ComboBox17.Items31"), resources.GetString("ComboBox17.Items32"), resources.GetString("ComboBox17.Items33"), resources.GetString("ComboBox17.Items34"), resources.GetString("ComboBox17.Items35"), resources.GetString("ComboBox17.Items36"), resources.GetString("ComboBox17.Items37"), resources.GetString("ComboBox17.Items38"), resources.GetString("ComboBox17.Items39"), resources.GetString("ComboBox17.Items40"), resources.GetString("ComboBox17.Items41"), resources.GetString("ComboBox17.Items42"), resources.GetString("ComboBox17.Items43"), resources.GetString("ComboBox17.Items44"), resources.GetString("ComboBox17.Items45"), resources.GetString("ComboBox17.Items46"), resources.GetString("ComboBox17.Items47"), resources.GetString("ComboBox17.Items48"), resources.GetString("ComboBox17.Items49"), resources.GetString("ComboBox17.Items50"), resources.GetString("ComboBox17.Items51"), resources.GetString("ComboBox17.Items52"), resources.GetString("ComboBox17.Items53"), resources.GetString("ComboBox17.Items54"), resources.GetString("ComboBox17.Items55"), resources.GetString("ComboBox17.Items56"), resources.GetString("ComboBox17.Items57"), resources.GetString("ComboBox17.Items58"), resources.GetString("ComboBox17.Items59"), resources.GetString("ComboBox17.Items60"), resources.GetString("ComboBox17.Items61"), resources.GetString("ComboBox17.Items62"), resources.GetString("ComboBox17.Items63"), resources.GetString("ComboBox17.Items64"), resources.GetString("ComboBox17.Items65"), resources.GetString("ComboBox17.Items66"), resources.GetString("ComboBox17.Items67"), resources.GetString("ComboBox17.Items68"), resources.GetString("ComboBox17.Items69"), resources.GetString("ComboBox17.Items70"), resources.GetString("ComboBox17.Items71"), resources.GetString("ComboBox17.Items72"), resources.GetString("ComboBox17.Items73"), resources.GetString("ComboBox17.Items74"), resources.GetString("ComboBox17.Items75"), resources.GetString("ComboBox17.Items76"), resources.GetString("ComboBox17.Items77"), resources.GetString("ComboBox17.Items78"), resources.GetString("ComboBox17.Items79"), resources.GetString("ComboBox17.Items80"), resources.GetString("ComboBox17.Items81"), resources.GetString("ComboBox17.Items82"), resources.GetString("ComboBox17.Items83"), resources.GetString("ComboBox17.Items84"), resources.GetString("ComboBox17.Items85"), resources.GetString("ComboBox17.Items86"), resources.GetString("ComboBox17.Items87"), resources.GetString("ComboBox17.Items88"), resources.GetString("ComboBox17.Items89")})
        Me.ComboBox17.Name = "ComboBox17"
        Me.ToolTip1.SetToolTip(Me.ComboBox17, resources.GetString("ComboBox17.ToolTip"))
        '
        'ComboBox13
        '
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1")})
        Me.ComboBox13.Name = "ComboBox13"
        Me.ToolTip1.SetToolTip(Me.ComboBox13, resources.GetString("ComboBox13.ToolTip"))
        '
        'ComboBox10
        '
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {resources.GetString("ComboBox10.Items"), resources.GetString("ComboBox10.Items1"), resources.GetString("ComboBox10.Items2"), resources.GetString("ComboBox10.Items3"), resources.GetString("ComboBox10.Items4"), resources.GetString("ComboBox10.Items5"), resources.GetString("ComboBox10.Items6"), resources.GetString("ComboBox10.Items7"), resources.GetString("ComboBox10.Items8"), resources.GetString("ComboBox10.Items9"), resources.GetString("ComboBox10.Items10"), resources.GetString("ComboBox10.Items11"), resources.GetString("ComboBox10.Items12"), resources.GetString("ComboBox10.Items13"), resources.GetString("ComboBox10.Items14"), resources.GetString("ComboBox10.Items15"), resources.GetString("ComboBox10.Items16"), resources.GetString("ComboBox10.Items17"), resources.GetString("ComboBox10.Items18"), resources.GetString("ComboBox10.Items19"), resources.GetString("ComboBox10.Items20"), resources.GetString("ComboBox10.Items21"), resources.GetString("ComboBox10.Items22"), resources.GetString("ComboBox10.Items23"), resources.GetString("ComboBox10.Items24"), resources.GetString("ComboBox10.Items25"), resources.GetString("ComboBox10.Items26"), resources.GetString("ComboBox10.Items27"), resources.GetString("ComboBox10.Items28"), resources.GetString("ComboBox10.Items29"), resources.GetString("ComboBox10.Items30"), resources.GetString("ComboBox10.Items31"), resources.GetString("ComboBox10.Items32"), resources.GetString("ComboBox10.Items33"), resources.GetString("ComboBox10.Items34"), resources.GetString("ComboBox10.Items35"), resources.GetString("ComboBox10.Items36"), resources.GetString("ComboBox10.Items37"), resources.GetString("ComboBox10.Items38"), resources.GetString("ComboBox10.Items39"), resources.GetString("ComboBox10.Items40"), resources.GetString("ComboBox10.Items41"), resources.GetString("ComboBox10.Items42"), resources.GetString("ComboBox10.Items43"), resources.GetString("ComboBox10.Items44"), resources.GetString("ComboBox10.Items45"), resources.GetString("ComboBox10.Items46"), resources.GetString("ComboBox10.Items47"), resources.GetString("ComboBox10.Items48"), resources.GetString("ComboBox10.Items49"), resources.GetString("ComboBox10.Items50"), resources.GetString("ComboBox10.Items51"), resources.GetString("ComboBox10.Items52")})
        Me.ComboBox10.Name = "ComboBox10"
        Me.ToolTip1.SetToolTip(Me.ComboBox10, resources.GetString("ComboBox10.ToolTip"))
        '
        'ComboBox26
        '
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {resources.GetString("ComboBox26.Items"), resources.GetString("ComboBox26.Items1"), resources.GetString("ComboBox26.Items2"), resources.GetString("ComboBox26.Items3"), resources.GetString("ComboBox26.Items4"), resources.GetString("ComboBox26.Items5"), resources.GetString("ComboBox26.Items6"), resources.GetString("ComboBox26.Items7"), resources.GetString("ComboBox26.Items8"), resources.GetString("ComboBox26.Items9"), resources.GetString("ComboBox26.Items10"), resources.GetString("ComboBox26.Items11")})
        Me.ComboBox26.Name = "ComboBox26"
        Me.ToolTip1.SetToolTip(Me.ComboBox26, resources.GetString("ComboBox26.ToolTip"))
        '
        'TextBox24
        '
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        Me.ToolTip1.SetToolTip(Me.TextBox24, resources.GetString("TextBox24.ToolTip"))
        '
        'ComboBox15
        '
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {resources.GetString("ComboBox15.Items"), resources.GetString("ComboBox15.Items1"), resources.GetString("ComboBox15.Items2"), resources.GetString("ComboBox15.Items3"), resources.GetString("ComboBox15.Items4"), resources.GetString("ComboBox15.Items5"), resources.GetString("ComboBox15.Items6"), resources.GetString("ComboBox15.Items7"), resources.GetString("ComboBox15.Items8"), resources.GetString("ComboBox15.Items9"), resources.GetString("ComboBox15.Items10"), resources.GetString("ComboBox15.Items11"), resources.GetString("ComboBox15.Items12"), resources.GetString("ComboBox15.Items13"), resources.GetString("ComboBox15.Items14"), resources.GetString("ComboBox15.Items15"), resources.GetString("ComboBox15.Items16"), resources.GetString("ComboBox15.Items17"), resources.GetString("ComboBox15.Items18"), resources.GetString("ComboBox15.Items19"), resources.GetString("ComboBox15.Items20"), resources.GetString("ComboBox15.Items21"), resources.GetString("ComboBox15.Items22"), resources.GetString("ComboBox15.Items23"), resources.GetString("ComboBox15.Items24"), resources.GetString("ComboBox15.Items25"), resources.GetString("ComboBox15.Items26"), resources.GetString("ComboBox15.Items27"), resources.GetString("ComboBox15.Items28"), resources.GetString("ComboBox15.Items29"), resources.GetString("ComboBox15.Items30"), resources.GetString("ComboBox15.Items31"), resources.GetString("ComboBox15.Items32"), resources.GetString("ComboBox15.Items33"), resources.GetString("ComboBox15.Items34"), resources.GetString("ComboBox15.Items35"), resources.GetString("ComboBox15.Items36"), resources.GetString("ComboBox15.Items37"), resources.GetString("ComboBox15.Items38"), resources.GetString("ComboBox15.Items39"), resources.GetString("ComboBox15.Items40"), resources.GetString("ComboBox15.Items41"), resources.GetString("ComboBox15.Items42"), resources.GetString("ComboBox15.Items43"), resources.GetString("ComboBox15.Items44"), resources.GetString("ComboBox15.Items45"), resources.GetString("ComboBox15.Items46"), resources.GetString("ComboBox15.Items47"), resources.GetString("ComboBox15.Items48"), resources.GetString("ComboBox15.Items49"), resources.GetString("ComboBox15.Items50"), resources.GetString("ComboBox15.Items51"), resources.GetString("ComboBox15.Items52"), resources.GetString("ComboBox15.Items53"), resources.GetString("ComboBox15.Items54"), resources.GetString("ComboBox15.Items55"), resources.GetString("ComboBox15.Items56"), resources.GetString("ComboBox15.Items57"), resources.GetString("ComboBox15.Items58"), resources.GetString("ComboBox15.Items59"), resources.GetString("ComboBox15.Items60"), resources.GetString("ComboBox15.Items61"), resources.GetString("ComboBox15.Items62"), resources.GetString("ComboBox15.Items63"), resources.GetString("ComboBox15.Items64"), resources.GetString("ComboBox15.Items65"), resources.GetString("ComboBox15.Items66"), resources.GetString("ComboBox15.Items67"), resources.GetString("ComboBox15.Items68"), resources.GetString("ComboBox15.Items69"), resources.GetString("ComboBox15.Items70"), resources.GetString("ComboBox15.Items71"), resources.GetString("ComboBox15.Items72"), resources.GetString("ComboBox15.Items73"), resources.GetString("ComboBox15.Items74"), resources.GetString("ComboBox15.Items75"), resources.GetString("ComboBox15.Items76"), resources.GetString("ComboBox15.Items77"), resources.GetString("ComboBox15.Items78"), resources.GetString("ComboBox15.Items79"), resources.GetString("ComboBox15.Items80"), resources.GetString("ComboBox15.Items81"), resources.GetString("ComboBox15.Items82"), resources.GetString("ComboBox15.Items83"), resources.GetString("ComboBox15.Items84"), resources.GetString("ComboBox15.Items85"), resources.GetString("ComboBox15.Items86"), resources.GetString("ComboBox15.Items87"), resources.GetString("ComboBox15.Items88"), resources.GetString("ComboBox15.Items89"), resources.GetString("ComboBox15.Items90"), resources.GetString("ComboBox15.Items91"), resources.GetString("ComboBox15.Items92"), resources.GetString("ComboBox15.Items93"), resources.GetString("ComboBox15.Items94"), resources.GetString("ComboBox15.Items95"), resources.GetString("ComboBox15.Items96"), resources.GetString("ComboBox15.Items97"), resources.GetString("ComboBox15.Items98"), resources.GetString("ComboBox15.Items99"), resources.GetString("ComboBox15.Items100"), resources.GetString("ComboBox15.Items101"), resources.GetString("ComboBox15.Items102"), resources.GetString("ComboBox15.Items103"), resources.GetString("ComboBox15.Items104"), resources.GetString("ComboBox15.Items105"), resources.GetString("ComboBox15.Items106"), resources.GetString("ComboBox15.Items107"), resources.GetString("ComboBox15.Items108"), resources.GetString("ComboBox15.Items109"), resources.GetString("ComboBox15.Items110"), resources.GetString("ComboBox15.Items111"), resources.GetString("ComboBox15.Items112"), resources.GetString("ComboBox15.Items113"), resources.GetString("ComboBox15.Items114"), resources.GetString("ComboBox15.Items115"), resources.GetString("ComboBox15.Items116"), resources.GetString("ComboBox15.Items117"), resources.GetString("ComboBox15.Items118"), resources.GetString("ComboBox15.Items119"), resources.GetString("ComboBox15.Items120"), resources.GetString("ComboBox15.Items121"), resources.GetString("ComboBox15.Items122"), resources.GetString("ComboBox15.Items123"), resources.GetString("ComboBox15.Items124"), resources.GetString("ComboBox15.Items125"), resources.GetString("ComboBox15.Items126"), resources.GetString("ComboBox15.Items127"), resources.GetString("ComboBox15.Items128"), resources.GetString("ComboBox15.Items129"), resources.GetString("ComboBox15.Items130"), resources.GetString("ComboBox15.Items131")})
        Me.ComboBox15.Name = "ComboBox15"
        Me.ToolTip1.SetToolTip(Me.ComboBox15, resources.GetString("ComboBox15.ToolTip"))
        '
        'Network
        '
        resources.ApplyResources(Me.Network, "Network")
        Me.Network.Controls.Add(Me.TabControl2)
        Me.Network.Name = "Network"
        Me.ToolTip1.SetToolTip(Me.Network, resources.GetString("Network.ToolTip"))
        Me.Network.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Controls.Add(Me.General)
        Me.TabControl2.Controls.Add(Me.Login)
        Me.TabControl2.Controls.Add(Me.VNC)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl2, resources.GetString("TabControl2.ToolTip"))
        '
        'General
        '
        resources.ApplyResources(Me.General, "General")
        Me.General.Controls.Add(Me.GroupBox14)
        Me.General.Controls.Add(Me.GroupBox11)
        Me.General.Name = "General"
        Me.ToolTip1.SetToolTip(Me.General, resources.GetString("General.ToolTip"))
        Me.General.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Controls.Add(Me.Label27)
        Me.GroupBox14.Controls.Add(Me.TextBox8)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox14, resources.GetString("GroupBox14.ToolTip"))
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        Me.ToolTip1.SetToolTip(Me.TextBox8, resources.GetString("TextBox8.ToolTip"))
        '
        'GroupBox11
        '
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Controls.Add(Me.TextBox20)
        Me.GroupBox11.Controls.Add(Me.Label67)
        Me.GroupBox11.Controls.Add(Me.CheckBox19)
        Me.GroupBox11.Controls.Add(Me.Label65)
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Controls.Add(Me.ComboBox2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox11, resources.GetString("GroupBox11.ToolTip"))
        '
        'TextBox20
        '
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        Me.ToolTip1.SetToolTip(Me.TextBox20, resources.GetString("TextBox20.ToolTip"))
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        Me.ToolTip1.SetToolTip(Me.Label67, resources.GetString("Label67.ToolTip"))
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.Name = "CheckBox19"
        Me.ToolTip1.SetToolTip(Me.CheckBox19, resources.GetString("CheckBox19.ToolTip"))
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3"), resources.GetString("ComboBox2.Items4")})
        Me.ComboBox2.Name = "ComboBox2"
        Me.ToolTip1.SetToolTip(Me.ComboBox2, resources.GetString("ComboBox2.ToolTip"))
        '
        'Login
        '
        resources.ApplyResources(Me.Login, "Login")
        Me.Login.Controls.Add(Me.GroupBox21)
        Me.Login.Name = "Login"
        Me.ToolTip1.SetToolTip(Me.Login, resources.GetString("Login.ToolTip"))
        Me.Login.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Controls.Add(Me.TextBox26)
        Me.GroupBox21.Controls.Add(Me.TextBox12)
        Me.GroupBox21.Controls.Add(Me.TextBox6)
        Me.GroupBox21.Controls.Add(Me.Label51)
        Me.GroupBox21.Controls.Add(Me.Label50)
        Me.GroupBox21.Controls.Add(Me.Label49)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox21, resources.GetString("GroupBox21.ToolTip"))
        '
        'TextBox26
        '
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        Me.ToolTip1.SetToolTip(Me.TextBox26, resources.GetString("TextBox26.ToolTip"))
        '
        'TextBox12
        '
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        Me.ToolTip1.SetToolTip(Me.TextBox12, resources.GetString("TextBox12.ToolTip"))
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        Me.ToolTip1.SetToolTip(Me.TextBox6, resources.GetString("TextBox6.ToolTip"))
        '
        'VNC
        '
        resources.ApplyResources(Me.VNC, "VNC")
        Me.VNC.Controls.Add(Me.GroupBox12)
        Me.VNC.Name = "VNC"
        Me.ToolTip1.SetToolTip(Me.VNC, resources.GetString("VNC.ToolTip"))
        Me.VNC.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox12.Controls.Add(Me.Label14)
        Me.GroupBox12.Controls.Add(Me.Label126)
        Me.GroupBox12.Controls.Add(Me.Label127)
        Me.GroupBox12.Controls.Add(Me.Label128)
        Me.GroupBox12.Controls.Add(Me.CheckBox6)
        Me.GroupBox12.Controls.Add(Me.CheckBox10)
        Me.GroupBox12.Controls.Add(Me.Label129)
        Me.GroupBox12.Controls.Add(Me.TextBox36)
        Me.GroupBox12.Controls.Add(Me.CheckBox16)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox12, resources.GetString("GroupBox12.ToolTip"))
        '
        'NumericUpDown2
        '
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.ToolTip1.SetToolTip(Me.NumericUpDown2, resources.GetString("NumericUpDown2.ToolTip"))
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Name = "CheckBox6"
        Me.ToolTip1.SetToolTip(Me.CheckBox6, resources.GetString("CheckBox6.ToolTip"))
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.Name = "CheckBox10"
        Me.ToolTip1.SetToolTip(Me.CheckBox10, resources.GetString("CheckBox10.ToolTip"))
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'TextBox36
        '
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        Me.TextBox36.Name = "TextBox36"
        Me.ToolTip1.SetToolTip(Me.TextBox36, resources.GetString("TextBox36.ToolTip"))
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.Name = "CheckBox16"
        Me.ToolTip1.SetToolTip(Me.CheckBox16, resources.GetString("CheckBox16.ToolTip"))
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Printing
        '
        resources.ApplyResources(Me.Printing, "Printing")
        Me.Printing.Controls.Add(Me.TabControl4)
        Me.Printing.Name = "Printing"
        Me.ToolTip1.SetToolTip(Me.Printing, resources.GetString("Printing.ToolTip"))
        Me.Printing.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        resources.ApplyResources(Me.TabControl4, "TabControl4")
        Me.TabControl4.Controls.Add(Me.Local)
        Me.TabControl4.Controls.Add(Me.LPD)
        Me.TabControl4.Controls.Add(Me.JetDirect)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl4, resources.GetString("TabControl4.ToolTip"))
        '
        'Local
        '
        resources.ApplyResources(Me.Local, "Local")
        Me.Local.Controls.Add(Me.CheckBox29)
        Me.Local.Controls.Add(Me.TextBox31)
        Me.Local.Controls.Add(Me.TextBox32)
        Me.Local.Controls.Add(Me.ComboBox30)
        Me.Local.Controls.Add(Me.CheckBox28)
        Me.Local.Controls.Add(Me.Label82)
        Me.Local.Controls.Add(Me.Label83)
        Me.Local.Controls.Add(Me.Label84)
        Me.Local.Controls.Add(Me.Label85)
        Me.Local.Controls.Add(Me.Label86)
        Me.Local.Name = "Local"
        Me.ToolTip1.SetToolTip(Me.Local, resources.GetString("Local.ToolTip"))
        Me.Local.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.Name = "CheckBox29"
        Me.ToolTip1.SetToolTip(Me.CheckBox29, resources.GetString("CheckBox29.ToolTip"))
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'TextBox31
        '
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.TextBox31.Name = "TextBox31"
        Me.ToolTip1.SetToolTip(Me.TextBox31, resources.GetString("TextBox31.ToolTip"))
        '
        'TextBox32
        '
        resources.ApplyResources(Me.TextBox32, "TextBox32")
        Me.TextBox32.Name = "TextBox32"
        Me.ToolTip1.SetToolTip(Me.TextBox32, resources.GetString("TextBox32.ToolTip"))
        '
        'ComboBox30
        '
        resources.ApplyResources(Me.ComboBox30, "ComboBox30")
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {resources.GetString("ComboBox30.Items"), resources.GetString("ComboBox30.Items1"), resources.GetString("ComboBox30.Items2"), resources.GetString("ComboBox30.Items3")})
        Me.ComboBox30.Name = "ComboBox30"
        Me.ToolTip1.SetToolTip(Me.ComboBox30, resources.GetString("ComboBox30.ToolTip"))
        '
        'CheckBox28
        '
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.Name = "CheckBox28"
        Me.ToolTip1.SetToolTip(Me.CheckBox28, resources.GetString("CheckBox28.ToolTip"))
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'LPD
        '
        resources.ApplyResources(Me.LPD, "LPD")
        Me.LPD.Controls.Add(Me.CheckBox5)
        Me.LPD.Controls.Add(Me.Label9)
        Me.LPD.Controls.Add(Me.TextBox23)
        Me.LPD.Controls.Add(Me.Label125)
        Me.LPD.Controls.Add(Me.CheckBox37)
        Me.LPD.Controls.Add(Me.TextBox29)
        Me.LPD.Controls.Add(Me.TextBox28)
        Me.LPD.Controls.Add(Me.TextBox27)
        Me.LPD.Controls.Add(Me.CheckBox27)
        Me.LPD.Controls.Add(Me.Label81)
        Me.LPD.Controls.Add(Me.Label80)
        Me.LPD.Controls.Add(Me.Label79)
        Me.LPD.Controls.Add(Me.Label78)
        Me.LPD.Controls.Add(Me.Label77)
        Me.LPD.Name = "LPD"
        Me.ToolTip1.SetToolTip(Me.LPD, resources.GetString("LPD.ToolTip"))
        Me.LPD.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Name = "CheckBox5"
        Me.ToolTip1.SetToolTip(Me.CheckBox5, resources.GetString("CheckBox5.ToolTip"))
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        Me.ToolTip1.SetToolTip(Me.TextBox23, resources.GetString("TextBox23.ToolTip"))
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.Name = "Label125"
        Me.ToolTip1.SetToolTip(Me.Label125, resources.GetString("Label125.ToolTip"))
        '
        'CheckBox37
        '
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.Name = "CheckBox37"
        Me.ToolTip1.SetToolTip(Me.CheckBox37, resources.GetString("CheckBox37.ToolTip"))
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'TextBox29
        '
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.TextBox29.Name = "TextBox29"
        Me.ToolTip1.SetToolTip(Me.TextBox29, resources.GetString("TextBox29.ToolTip"))
        '
        'TextBox28
        '
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.TextBox28.Name = "TextBox28"
        Me.ToolTip1.SetToolTip(Me.TextBox28, resources.GetString("TextBox28.ToolTip"))
        '
        'TextBox27
        '
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox27.Name = "TextBox27"
        Me.ToolTip1.SetToolTip(Me.TextBox27, resources.GetString("TextBox27.ToolTip"))
        '
        'CheckBox27
        '
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.Name = "CheckBox27"
        Me.ToolTip1.SetToolTip(Me.CheckBox27, resources.GetString("CheckBox27.ToolTip"))
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'JetDirect
        '
        resources.ApplyResources(Me.JetDirect, "JetDirect")
        Me.JetDirect.Controls.Add(Me.TextBox204)
        Me.JetDirect.Controls.Add(Me.CheckBox22)
        Me.JetDirect.Controls.Add(Me.TextBox202)
        Me.JetDirect.Controls.Add(Me.TextBox203)
        Me.JetDirect.Controls.Add(Me.CheckBox91)
        Me.JetDirect.Controls.Add(Me.Label62)
        Me.JetDirect.Controls.Add(Me.Label440)
        Me.JetDirect.Controls.Add(Me.Label441)
        Me.JetDirect.Controls.Add(Me.Label442)
        Me.JetDirect.Controls.Add(Me.Label443)
        Me.JetDirect.Name = "JetDirect"
        Me.ToolTip1.SetToolTip(Me.JetDirect, resources.GetString("JetDirect.ToolTip"))
        Me.JetDirect.UseVisualStyleBackColor = True
        '
        'TextBox204
        '
        resources.ApplyResources(Me.TextBox204, "TextBox204")
        Me.TextBox204.Name = "TextBox204"
        Me.ToolTip1.SetToolTip(Me.TextBox204, resources.GetString("TextBox204.ToolTip"))
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.Name = "CheckBox22"
        Me.ToolTip1.SetToolTip(Me.CheckBox22, resources.GetString("CheckBox22.ToolTip"))
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'TextBox202
        '
        resources.ApplyResources(Me.TextBox202, "TextBox202")
        Me.TextBox202.Name = "TextBox202"
        Me.ToolTip1.SetToolTip(Me.TextBox202, resources.GetString("TextBox202.ToolTip"))
        '
        'TextBox203
        '
        resources.ApplyResources(Me.TextBox203, "TextBox203")
        Me.TextBox203.Name = "TextBox203"
        Me.ToolTip1.SetToolTip(Me.TextBox203, resources.GetString("TextBox203.ToolTip"))
        '
        'CheckBox91
        '
        resources.ApplyResources(Me.CheckBox91, "CheckBox91")
        Me.CheckBox91.Name = "CheckBox91"
        Me.ToolTip1.SetToolTip(Me.CheckBox91, resources.GetString("CheckBox91.ToolTip"))
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        resources.ApplyResources(Me.FolderBrowserDialog1, "FolderBrowserDialog1")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'Viance
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Viance"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.General1.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.General2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Display.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Time.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.Network.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Login.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.VNC.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Printing.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.Local.ResumeLayout(False)
        Me.Local.PerformLayout()
        Me.LPD.ResumeLayout(False)
        Me.LPD.PerformLayout()
        Me.JetDirect.ResumeLayout(False)
        Me.JetDirect.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
