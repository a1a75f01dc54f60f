<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WTOS_ICA
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WTOS_ICA))
        Me.Label289 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.icaunmapserial = New System.Windows.Forms.CheckBox
        Me.icaunmapprinter = New System.Windows.Forms.CheckBox
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.icabandwidth = New System.Windows.Forms.CheckBox
        Me.icareducer = New System.Windows.Forms.CheckBox
        Me.icahttpbrowsing = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label402 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.smartcard = New System.Windows.Forms.CheckBox
        Me.mapusbdev = New System.Windows.Forms.CheckBox
        Me.icaunisession = New System.Windows.Forms.CheckBox
        Me.disablesound = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.General = New System.Windows.Forms.TabPage
        Me.icakeepalive = New System.Windows.Forms.TextBox
        Me.icasessionreliability = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.encpass = New System.Windows.Forms.CheckBox
        Me.encuser = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.logonmode = New System.Windows.Forms.ComboBox
        Me.icalocalcopy = New System.Windows.Forms.CheckBox
        Me.icadirectory = New System.Windows.Forms.TextBox
        Me.icadomain = New System.Windows.Forms.TextBox
        Me.icapassword = New System.Windows.Forms.TextBox
        Me.icausername = New System.Windows.Forms.TextBox
        Me.icaresolution = New System.Windows.Forms.ComboBox
        Me.icaalternate = New System.Windows.Forms.CheckBox
        Me.icaautoconnect = New System.Windows.Forms.TextBox
        Me.icaicon = New System.Windows.Forms.TextBox
        Me.icacommand = New System.Windows.Forms.TextBox
        Me.icareconnect = New System.Windows.Forms.TextBox
        Me.icadescription = New System.Windows.Forms.TextBox
        Me.icaapplication = New System.Windows.Forms.TextBox
        Me.icahost = New System.Windows.Forms.TextBox
        Me.icabrowserip = New System.Windows.Forms.TextBox
        Me.icacolors = New System.Windows.Forms.ComboBox
        Me.icaencryption = New System.Windows.Forms.ComboBox
        Me.icafullscreen = New System.Windows.Forms.CheckBox
        Me.Options = New System.Windows.Forms.TabPage
        Me.icaunmapclip = New System.Windows.Forms.CheckBox
        Me.icabranchrepeater = New System.Windows.Forms.CheckBox
        Me.icaoffscreen = New System.Windows.Forms.CheckBox
        Me.icaappendname = New System.Windows.Forms.CheckBox
        Me.icacheetah = New System.Windows.Forms.CheckBox
        Me.icamouseqtimer = New System.Windows.Forms.NumericUpDown
        Me.icaUnmapUSB = New System.Windows.Forms.CheckBox
        Me.mapunderz = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.icafontsmooth = New System.Windows.Forms.CheckBox
        Me.TabControl1.SuspendLayout()
        Me.General.SuspendLayout()
        Me.Options.SuspendLayout()
        CType(Me.icamouseqtimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label289
        '
        resources.ApplyResources(Me.Label289, "Label289")
        Me.Label289.Name = "Label289"
        Me.ToolTip1.SetToolTip(Me.Label289, resources.GetString("Label289.ToolTip"))
        '
        'Label288
        '
        resources.ApplyResources(Me.Label288, "Label288")
        Me.Label288.Name = "Label288"
        Me.ToolTip1.SetToolTip(Me.Label288, resources.GetString("Label288.ToolTip"))
        '
        'Label286
        '
        resources.ApplyResources(Me.Label286, "Label286")
        Me.Label286.Name = "Label286"
        Me.ToolTip1.SetToolTip(Me.Label286, resources.GetString("Label286.ToolTip"))
        '
        'icaunmapserial
        '
        resources.ApplyResources(Me.icaunmapserial, "icaunmapserial")
        Me.icaunmapserial.Name = "icaunmapserial"
        Me.icaunmapserial.UseVisualStyleBackColor = True
        '
        'icaunmapprinter
        '
        resources.ApplyResources(Me.icaunmapprinter, "icaunmapprinter")
        Me.icaunmapprinter.Name = "icaunmapprinter"
        Me.icaunmapprinter.UseVisualStyleBackColor = True
        '
        'Label283
        '
        resources.ApplyResources(Me.Label283, "Label283")
        Me.Label283.Name = "Label283"
        Me.ToolTip1.SetToolTip(Me.Label283, resources.GetString("Label283.ToolTip"))
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.Name = "Label141"
        Me.ToolTip1.SetToolTip(Me.Label141, resources.GetString("Label141.ToolTip"))
        '
        'icabandwidth
        '
        resources.ApplyResources(Me.icabandwidth, "icabandwidth")
        Me.icabandwidth.Name = "icabandwidth"
        Me.icabandwidth.UseVisualStyleBackColor = True
        '
        'icareducer
        '
        resources.ApplyResources(Me.icareducer, "icareducer")
        Me.icareducer.Name = "icareducer"
        Me.icareducer.UseVisualStyleBackColor = True
        '
        'icahttpbrowsing
        '
        resources.ApplyResources(Me.icahttpbrowsing, "icahttpbrowsing")
        Me.icahttpbrowsing.Name = "icahttpbrowsing"
        Me.icahttpbrowsing.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Label402
        '
        resources.ApplyResources(Me.Label402, "Label402")
        Me.Label402.Name = "Label402"
        Me.ToolTip1.SetToolTip(Me.Label402, resources.GetString("Label402.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'Label285
        '
        resources.ApplyResources(Me.Label285, "Label285")
        Me.Label285.Name = "Label285"
        Me.ToolTip1.SetToolTip(Me.Label285, resources.GetString("Label285.ToolTip"))
        '
        'Label282
        '
        resources.ApplyResources(Me.Label282, "Label282")
        Me.Label282.Name = "Label282"
        Me.ToolTip1.SetToolTip(Me.Label282, resources.GetString("Label282.ToolTip"))
        '
        'Label135
        '
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.Name = "Label135"
        Me.ToolTip1.SetToolTip(Me.Label135, resources.GetString("Label135.ToolTip"))
        '
        'Label136
        '
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.Name = "Label136"
        Me.ToolTip1.SetToolTip(Me.Label136, resources.GetString("Label136.ToolTip"))
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.Name = "Label142"
        Me.ToolTip1.SetToolTip(Me.Label142, resources.GetString("Label142.ToolTip"))
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.Name = "Label143"
        Me.ToolTip1.SetToolTip(Me.Label143, resources.GetString("Label143.ToolTip"))
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.Name = "Label144"
        Me.ToolTip1.SetToolTip(Me.Label144, resources.GetString("Label144.ToolTip"))
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.Name = "Label145"
        Me.ToolTip1.SetToolTip(Me.Label145, resources.GetString("Label145.ToolTip"))
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.Name = "Label146"
        Me.ToolTip1.SetToolTip(Me.Label146, resources.GetString("Label146.ToolTip"))
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.Name = "Label147"
        Me.ToolTip1.SetToolTip(Me.Label147, resources.GetString("Label147.ToolTip"))
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.Name = "Label148"
        Me.ToolTip1.SetToolTip(Me.Label148, resources.GetString("Label148.ToolTip"))
        '
        'Label284
        '
        resources.ApplyResources(Me.Label284, "Label284")
        Me.Label284.Name = "Label284"
        Me.ToolTip1.SetToolTip(Me.Label284, resources.GetString("Label284.ToolTip"))
        '
        'Label134
        '
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.Name = "Label134"
        Me.ToolTip1.SetToolTip(Me.Label134, resources.GetString("Label134.ToolTip"))
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.Name = "Label137"
        Me.ToolTip1.SetToolTip(Me.Label137, resources.GetString("Label137.ToolTip"))
        '
        'Label138
        '
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.Name = "Label138"
        Me.ToolTip1.SetToolTip(Me.Label138, resources.GetString("Label138.ToolTip"))
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.Name = "Label139"
        Me.ToolTip1.SetToolTip(Me.Label139, resources.GetString("Label139.ToolTip"))
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.Name = "Label140"
        Me.ToolTip1.SetToolTip(Me.Label140, resources.GetString("Label140.ToolTip"))
        '
        'Label287
        '
        resources.ApplyResources(Me.Label287, "Label287")
        Me.Label287.Name = "Label287"
        Me.ToolTip1.SetToolTip(Me.Label287, resources.GetString("Label287.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        Me.ToolTip1.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        Me.ToolTip1.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
        '
        'smartcard
        '
        resources.ApplyResources(Me.smartcard, "smartcard")
        Me.smartcard.Name = "smartcard"
        Me.smartcard.UseVisualStyleBackColor = True
        '
        'mapusbdev
        '
        resources.ApplyResources(Me.mapusbdev, "mapusbdev")
        Me.mapusbdev.Name = "mapusbdev"
        Me.mapusbdev.UseVisualStyleBackColor = True
        '
        'icaunisession
        '
        resources.ApplyResources(Me.icaunisession, "icaunisession")
        Me.icaunisession.Name = "icaunisession"
        Me.icaunisession.UseVisualStyleBackColor = True
        '
        'disablesound
        '
        resources.ApplyResources(Me.disablesound, "disablesound")
        Me.disablesound.Name = "disablesound"
        Me.disablesound.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.Options)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'General
        '
        Me.General.Controls.Add(Me.icakeepalive)
        Me.General.Controls.Add(Me.Label11)
        Me.General.Controls.Add(Me.icasessionreliability)
        Me.General.Controls.Add(Me.Label10)
        Me.General.Controls.Add(Me.Label8)
        Me.General.Controls.Add(Me.encpass)
        Me.General.Controls.Add(Me.encuser)
        Me.General.Controls.Add(Me.Label5)
        Me.General.Controls.Add(Me.Label6)
        Me.General.Controls.Add(Me.logonmode)
        Me.General.Controls.Add(Me.Label3)
        Me.General.Controls.Add(Me.Label287)
        Me.General.Controls.Add(Me.icalocalcopy)
        Me.General.Controls.Add(Me.Label284)
        Me.General.Controls.Add(Me.icadirectory)
        Me.General.Controls.Add(Me.Label134)
        Me.General.Controls.Add(Me.icadomain)
        Me.General.Controls.Add(Me.Label137)
        Me.General.Controls.Add(Me.icapassword)
        Me.General.Controls.Add(Me.Label286)
        Me.General.Controls.Add(Me.icausername)
        Me.General.Controls.Add(Me.icahttpbrowsing)
        Me.General.Controls.Add(Me.icaresolution)
        Me.General.Controls.Add(Me.Label138)
        Me.General.Controls.Add(Me.Label139)
        Me.General.Controls.Add(Me.Label140)
        Me.General.Controls.Add(Me.icaalternate)
        Me.General.Controls.Add(Me.Label285)
        Me.General.Controls.Add(Me.icaautoconnect)
        Me.General.Controls.Add(Me.Label282)
        Me.General.Controls.Add(Me.icaicon)
        Me.General.Controls.Add(Me.icacommand)
        Me.General.Controls.Add(Me.Label135)
        Me.General.Controls.Add(Me.Label136)
        Me.General.Controls.Add(Me.icareconnect)
        Me.General.Controls.Add(Me.icadescription)
        Me.General.Controls.Add(Me.icaapplication)
        Me.General.Controls.Add(Me.icahost)
        Me.General.Controls.Add(Me.icabrowserip)
        Me.General.Controls.Add(Me.icacolors)
        Me.General.Controls.Add(Me.icaencryption)
        Me.General.Controls.Add(Me.icafullscreen)
        Me.General.Controls.Add(Me.Label142)
        Me.General.Controls.Add(Me.Label143)
        Me.General.Controls.Add(Me.Label144)
        Me.General.Controls.Add(Me.Label145)
        Me.General.Controls.Add(Me.Label146)
        Me.General.Controls.Add(Me.Label147)
        Me.General.Controls.Add(Me.Label148)
        resources.ApplyResources(Me.General, "General")
        Me.General.Name = "General"
        Me.General.UseVisualStyleBackColor = True
        '
        'icakeepalive
        '
        resources.ApplyResources(Me.icakeepalive, "icakeepalive")
        Me.icakeepalive.Name = "icakeepalive"
        '
        'icasessionreliability
        '
        resources.ApplyResources(Me.icasessionreliability, "icasessionreliability")
        Me.icasessionreliability.Name = "icasessionreliability"
        Me.icasessionreliability.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Transparent
        Me.Label8.Name = "Label8"
        '
        'encpass
        '
        resources.ApplyResources(Me.encpass, "encpass")
        Me.encpass.Name = "encpass"
        Me.encpass.UseVisualStyleBackColor = True
        '
        'encuser
        '
        resources.ApplyResources(Me.encuser, "encuser")
        Me.encuser.Name = "encuser"
        Me.encuser.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'logonmode
        '
        Me.logonmode.FormattingEnabled = True
        Me.logonmode.Items.AddRange(New Object() {resources.GetString("logonmode.Items"), resources.GetString("logonmode.Items1"), resources.GetString("logonmode.Items2")})
        resources.ApplyResources(Me.logonmode, "logonmode")
        Me.logonmode.Name = "logonmode"
        '
        'icalocalcopy
        '
        resources.ApplyResources(Me.icalocalcopy, "icalocalcopy")
        Me.icalocalcopy.Name = "icalocalcopy"
        Me.icalocalcopy.UseVisualStyleBackColor = True
        '
        'icadirectory
        '
        resources.ApplyResources(Me.icadirectory, "icadirectory")
        Me.icadirectory.Name = "icadirectory"
        '
        'icadomain
        '
        resources.ApplyResources(Me.icadomain, "icadomain")
        Me.icadomain.Name = "icadomain"
        '
        'icapassword
        '
        resources.ApplyResources(Me.icapassword, "icapassword")
        Me.icapassword.Name = "icapassword"
        '
        'icausername
        '
        resources.ApplyResources(Me.icausername, "icausername")
        Me.icausername.Name = "icausername"
        '
        'icaresolution
        '
        Me.icaresolution.FormattingEnabled = True
        Me.icaresolution.Items.AddRange(New Object() {resources.GetString("icaresolution.Items"), resources.GetString("icaresolution.Items1"), resources.GetString("icaresolution.Items2"), resources.GetString("icaresolution.Items3"), resources.GetString("icaresolution.Items4"), resources.GetString("icaresolution.Items5"), resources.GetString("icaresolution.Items6"), resources.GetString("icaresolution.Items7"), resources.GetString("icaresolution.Items8"), resources.GetString("icaresolution.Items9"), resources.GetString("icaresolution.Items10"), resources.GetString("icaresolution.Items11"), resources.GetString("icaresolution.Items12"), resources.GetString("icaresolution.Items13")})
        resources.ApplyResources(Me.icaresolution, "icaresolution")
        Me.icaresolution.Name = "icaresolution"
        '
        'icaalternate
        '
        resources.ApplyResources(Me.icaalternate, "icaalternate")
        Me.icaalternate.Name = "icaalternate"
        Me.icaalternate.UseVisualStyleBackColor = True
        '
        'icaautoconnect
        '
        resources.ApplyResources(Me.icaautoconnect, "icaautoconnect")
        Me.icaautoconnect.Name = "icaautoconnect"
        '
        'icaicon
        '
        resources.ApplyResources(Me.icaicon, "icaicon")
        Me.icaicon.Name = "icaicon"
        '
        'icacommand
        '
        resources.ApplyResources(Me.icacommand, "icacommand")
        Me.icacommand.Name = "icacommand"
        '
        'icareconnect
        '
        resources.ApplyResources(Me.icareconnect, "icareconnect")
        Me.icareconnect.Name = "icareconnect"
        '
        'icadescription
        '
        resources.ApplyResources(Me.icadescription, "icadescription")
        Me.icadescription.Name = "icadescription"
        '
        'icaapplication
        '
        resources.ApplyResources(Me.icaapplication, "icaapplication")
        Me.icaapplication.Name = "icaapplication"
        '
        'icahost
        '
        resources.ApplyResources(Me.icahost, "icahost")
        Me.icahost.Name = "icahost"
        '
        'icabrowserip
        '
        resources.ApplyResources(Me.icabrowserip, "icabrowserip")
        Me.icabrowserip.Name = "icabrowserip"
        '
        'icacolors
        '
        Me.icacolors.FormattingEnabled = True
        Me.icacolors.Items.AddRange(New Object() {resources.GetString("icacolors.Items"), resources.GetString("icacolors.Items1"), resources.GetString("icacolors.Items2"), resources.GetString("icacolors.Items3"), resources.GetString("icacolors.Items4"), resources.GetString("icacolors.Items5")})
        resources.ApplyResources(Me.icacolors, "icacolors")
        Me.icacolors.Name = "icacolors"
        '
        'icaencryption
        '
        Me.icaencryption.FormattingEnabled = True
        Me.icaencryption.Items.AddRange(New Object() {resources.GetString("icaencryption.Items"), resources.GetString("icaencryption.Items1"), resources.GetString("icaencryption.Items2"), resources.GetString("icaencryption.Items3"), resources.GetString("icaencryption.Items4"), resources.GetString("icaencryption.Items5")})
        resources.ApplyResources(Me.icaencryption, "icaencryption")
        Me.icaencryption.Name = "icaencryption"
        '
        'icafullscreen
        '
        resources.ApplyResources(Me.icafullscreen, "icafullscreen")
        Me.icafullscreen.Name = "icafullscreen"
        Me.icafullscreen.UseVisualStyleBackColor = True
        '
        'Options
        '
        Me.Options.Controls.Add(Me.icafontsmooth)
        Me.Options.Controls.Add(Me.Label18)
        Me.Options.Controls.Add(Me.icaunmapclip)
        Me.Options.Controls.Add(Me.Label17)
        Me.Options.Controls.Add(Me.icabranchrepeater)
        Me.Options.Controls.Add(Me.Label16)
        Me.Options.Controls.Add(Me.Label15)
        Me.Options.Controls.Add(Me.icaoffscreen)
        Me.Options.Controls.Add(Me.icaappendname)
        Me.Options.Controls.Add(Me.Label14)
        Me.Options.Controls.Add(Me.icacheetah)
        Me.Options.Controls.Add(Me.Label13)
        Me.Options.Controls.Add(Me.icamouseqtimer)
        Me.Options.Controls.Add(Me.Label12)
        Me.Options.Controls.Add(Me.icaUnmapUSB)
        Me.Options.Controls.Add(Me.Label9)
        Me.Options.Controls.Add(Me.mapunderz)
        Me.Options.Controls.Add(Me.Label7)
        Me.Options.Controls.Add(Me.Label2)
        Me.Options.Controls.Add(Me.disablesound)
        Me.Options.Controls.Add(Me.icaunisession)
        Me.Options.Controls.Add(Me.Label4)
        Me.Options.Controls.Add(Me.Label289)
        Me.Options.Controls.Add(Me.icareducer)
        Me.Options.Controls.Add(Me.icabandwidth)
        Me.Options.Controls.Add(Me.mapusbdev)
        Me.Options.Controls.Add(Me.Label288)
        Me.Options.Controls.Add(Me.Label1)
        Me.Options.Controls.Add(Me.Label141)
        Me.Options.Controls.Add(Me.smartcard)
        Me.Options.Controls.Add(Me.Label283)
        Me.Options.Controls.Add(Me.Label402)
        Me.Options.Controls.Add(Me.icaunmapprinter)
        Me.Options.Controls.Add(Me.icaunmapserial)
        resources.ApplyResources(Me.Options, "Options")
        Me.Options.Name = "Options"
        Me.Options.UseVisualStyleBackColor = True
        '
        'icaunmapclip
        '
        resources.ApplyResources(Me.icaunmapclip, "icaunmapclip")
        Me.icaunmapclip.Name = "icaunmapclip"
        Me.icaunmapclip.UseVisualStyleBackColor = True
        '
        'icabranchrepeater
        '
        resources.ApplyResources(Me.icabranchrepeater, "icabranchrepeater")
        Me.icabranchrepeater.Name = "icabranchrepeater"
        Me.icabranchrepeater.UseVisualStyleBackColor = True
        '
        'icaoffscreen
        '
        resources.ApplyResources(Me.icaoffscreen, "icaoffscreen")
        Me.icaoffscreen.Name = "icaoffscreen"
        Me.icaoffscreen.UseVisualStyleBackColor = True
        '
        'icaappendname
        '
        resources.ApplyResources(Me.icaappendname, "icaappendname")
        Me.icaappendname.Name = "icaappendname"
        Me.icaappendname.UseVisualStyleBackColor = True
        '
        'icacheetah
        '
        resources.ApplyResources(Me.icacheetah, "icacheetah")
        Me.icacheetah.Name = "icacheetah"
        Me.icacheetah.UseVisualStyleBackColor = True
        '
        'icamouseqtimer
        '
        resources.ApplyResources(Me.icamouseqtimer, "icamouseqtimer")
        Me.icamouseqtimer.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.icamouseqtimer.Name = "icamouseqtimer"
        '
        'icaUnmapUSB
        '
        resources.ApplyResources(Me.icaUnmapUSB, "icaUnmapUSB")
        Me.icaUnmapUSB.Name = "icaUnmapUSB"
        Me.icaUnmapUSB.UseVisualStyleBackColor = True
        '
        'mapunderz
        '
        resources.ApplyResources(Me.mapunderz, "mapunderz")
        Me.mapunderz.Name = "mapunderz"
        Me.mapunderz.UseVisualStyleBackColor = True
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'icafontsmooth
        '
        resources.ApplyResources(Me.icafontsmooth, "icafontsmooth")
        Me.icafontsmooth.Name = "icafontsmooth"
        Me.icafontsmooth.UseVisualStyleBackColor = True
        '
        'WTOS_ICA
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WTOS_ICA"
        Me.TabControl1.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        Me.Options.ResumeLayout(False)
        Me.Options.PerformLayout()
        CType(Me.icamouseqtimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents icaunmapserial As System.Windows.Forms.CheckBox
    Friend WithEvents icaunmapprinter As System.Windows.Forms.CheckBox
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents icabandwidth As System.Windows.Forms.CheckBox
    Friend WithEvents icareducer As System.Windows.Forms.CheckBox
    Friend WithEvents icahttpbrowsing As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents smartcard As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents mapusbdev As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents icaunisession As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents disablesound As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents icaautoconnect As System.Windows.Forms.TextBox
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents icaicon As System.Windows.Forms.TextBox
    Friend WithEvents icacommand As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents icareconnect As System.Windows.Forms.TextBox
    Friend WithEvents icadescription As System.Windows.Forms.TextBox
    Friend WithEvents icaapplication As System.Windows.Forms.TextBox
    Friend WithEvents icahost As System.Windows.Forms.TextBox
    Friend WithEvents icabrowserip As System.Windows.Forms.TextBox
    Friend WithEvents icacolors As System.Windows.Forms.ComboBox
    Friend WithEvents icaencryption As System.Windows.Forms.ComboBox
    Friend WithEvents icafullscreen As System.Windows.Forms.CheckBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Options As System.Windows.Forms.TabPage
    Friend WithEvents logonmode As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents icalocalcopy As System.Windows.Forms.CheckBox
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents icadirectory As System.Windows.Forms.TextBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents icadomain As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents icapassword As System.Windows.Forms.TextBox
    Friend WithEvents icausername As System.Windows.Forms.TextBox
    Friend WithEvents icaresolution As System.Windows.Forms.ComboBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents icaalternate As System.Windows.Forms.CheckBox
    Friend WithEvents encpass As System.Windows.Forms.CheckBox
    Friend WithEvents encuser As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents mapunderz As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents icaUnmapUSB As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents icasessionreliability As System.Windows.Forms.CheckBox
    Friend WithEvents icakeepalive As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents icamouseqtimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents icacheetah As System.Windows.Forms.CheckBox
    Friend WithEvents icaappendname As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents icaoffscreen As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents icabranchrepeater As System.Windows.Forms.CheckBox
    Friend WithEvents icaunmapclip As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents icafontsmooth As System.Windows.Forms.CheckBox

End Class
