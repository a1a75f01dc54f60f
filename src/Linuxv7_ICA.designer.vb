<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linuxv7_ICA
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linuxv7_ICA))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.icabrowsing = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.icastartmenutitel = New System.Windows.Forms.TextBox
        Me.icashowdesktop = New System.Windows.Forms.CheckBox
        Me.icashowstart = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.icabandwidth = New System.Windows.Forms.CheckBox
        Me.icasound = New System.Windows.Forms.CheckBox
        Me.icaping = New System.Windows.Forms.CheckBox
        Me.icamfserver = New System.Windows.Forms.TextBox
        Me.icaautoconnect = New System.Windows.Forms.CheckBox
        Me.icahttpbrowsing = New System.Windows.Forms.ComboBox
        Me.icadirectory = New System.Windows.Forms.TextBox
        Me.icaicon = New System.Windows.Forms.TextBox
        Me.icacommand = New System.Windows.Forms.TextBox
        Me.icadomain = New System.Windows.Forms.TextBox
        Me.icalocalcopy = New System.Windows.Forms.CheckBox
        Me.icapassword = New System.Windows.Forms.TextBox
        Me.icausername = New System.Windows.Forms.TextBox
        Me.icaresolution = New System.Windows.Forms.ComboBox
        Me.icareducer = New System.Windows.Forms.CheckBox
        Me.icareconnect = New System.Windows.Forms.TextBox
        Me.icadescription = New System.Windows.Forms.TextBox
        Me.icaapplication = New System.Windows.Forms.TextBox
        Me.icahost = New System.Windows.Forms.TextBox
        Me.icabrowserip = New System.Windows.Forms.TextBox
        Me.icacolors = New System.Windows.Forms.ComboBox
        Me.icaencryption = New System.Windows.Forms.ComboBox
        Me.icafullscreen = New System.Windows.Forms.CheckBox
        Me.icaalternate = New System.Windows.Forms.CheckBox
        Me.icacomdevice = New System.Windows.Forms.ComboBox
        Me.icacomport = New System.Windows.Forms.ComboBox
        Me.icabase = New System.Windows.Forms.TextBox
        Me.icarw = New System.Windows.Forms.ComboBox
        Me.icadevice = New System.Windows.Forms.ComboBox
        Me.icadrives = New System.Windows.Forms.ComboBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.icaoverscroll = New System.Windows.Forms.TextBox
        Me.icaproxytype = New System.Windows.Forms.ComboBox
        Me.icaproxyserver = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.icahot14a = New System.Windows.Forms.ComboBox
        Me.icahot14 = New System.Windows.Forms.ComboBox
        Me.icahot13a = New System.Windows.Forms.ComboBox
        Me.icahot13 = New System.Windows.Forms.ComboBox
        Me.icahot12a = New System.Windows.Forms.ComboBox
        Me.icahot12 = New System.Windows.Forms.ComboBox
        Me.icahot11a = New System.Windows.Forms.ComboBox
        Me.icahot11 = New System.Windows.Forms.ComboBox
        Me.icahot10a = New System.Windows.Forms.ComboBox
        Me.icahot10 = New System.Windows.Forms.ComboBox
        Me.icahot9a = New System.Windows.Forms.ComboBox
        Me.icahot9 = New System.Windows.Forms.ComboBox
        Me.icahot8a = New System.Windows.Forms.ComboBox
        Me.icahot8 = New System.Windows.Forms.ComboBox
        Me.icahot7a = New System.Windows.Forms.ComboBox
        Me.icahot7 = New System.Windows.Forms.ComboBox
        Me.icahot6a = New System.Windows.Forms.ComboBox
        Me.icahot6 = New System.Windows.Forms.ComboBox
        Me.icahot5a = New System.Windows.Forms.ComboBox
        Me.icahot5 = New System.Windows.Forms.ComboBox
        Me.icahot4a = New System.Windows.Forms.ComboBox
        Me.icahot4 = New System.Windows.Forms.ComboBox
        Me.icahot3a = New System.Windows.Forms.ComboBox
        Me.icahot3 = New System.Windows.Forms.ComboBox
        Me.icahot2a = New System.Windows.Forms.ComboBox
        Me.icahot2 = New System.Windows.Forms.ComboBox
        Me.icahot1a = New System.Windows.Forms.ComboBox
        Me.icahot1 = New System.Windows.Forms.ComboBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        Me.ToolTip1.SetToolTip(Me.Label37, resources.GetString("Label37.ToolTip"))
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        Me.ToolTip1.SetToolTip(Me.Label36, resources.GetString("Label36.ToolTip"))
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        Me.ToolTip1.SetToolTip(Me.Label35, resources.GetString("Label35.ToolTip"))
        '
        'Label288
        '
        resources.ApplyResources(Me.Label288, "Label288")
        Me.Label288.Name = "Label288"
        Me.ToolTip1.SetToolTip(Me.Label288, resources.GetString("Label288.ToolTip"))
        '
        'Label287
        '
        resources.ApplyResources(Me.Label287, "Label287")
        Me.Label287.Name = "Label287"
        Me.ToolTip1.SetToolTip(Me.Label287, resources.GetString("Label287.ToolTip"))
        '
        'icabrowsing
        '
        resources.ApplyResources(Me.icabrowsing, "icabrowsing")
        Me.icabrowsing.Name = "icabrowsing"
        Me.ToolTip1.SetToolTip(Me.icabrowsing, resources.GetString("icabrowsing.ToolTip"))
        '
        'Label285
        '
        resources.ApplyResources(Me.Label285, "Label285")
        Me.Label285.Name = "Label285"
        Me.ToolTip1.SetToolTip(Me.Label285, resources.GetString("Label285.ToolTip"))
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
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        Me.ToolTip1.SetToolTip(Me.Label45, resources.GetString("Label45.ToolTip"))
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        Me.ToolTip1.SetToolTip(Me.Label46, resources.GetString("Label46.ToolTip"))
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        Me.ToolTip1.SetToolTip(Me.Label47, resources.GetString("Label47.ToolTip"))
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        Me.ToolTip1.SetToolTip(Me.Label48, resources.GetString("Label48.ToolTip"))
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        Me.ToolTip1.SetToolTip(Me.Label52, resources.GetString("Label52.ToolTip"))
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        Me.ToolTip1.SetToolTip(Me.Label53, resources.GetString("Label53.ToolTip"))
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
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'icastartmenutitel
        '
        resources.ApplyResources(Me.icastartmenutitel, "icastartmenutitel")
        Me.icastartmenutitel.Name = "icastartmenutitel"
        Me.ToolTip1.SetToolTip(Me.icastartmenutitel, resources.GetString("icastartmenutitel.ToolTip"))
        '
        'icashowdesktop
        '
        resources.ApplyResources(Me.icashowdesktop, "icashowdesktop")
        Me.icashowdesktop.Name = "icashowdesktop"
        Me.ToolTip1.SetToolTip(Me.icashowdesktop, resources.GetString("icashowdesktop.ToolTip"))
        Me.icashowdesktop.UseVisualStyleBackColor = True
        '
        'icashowstart
        '
        resources.ApplyResources(Me.icashowstart, "icashowstart")
        Me.icashowstart.Name = "icashowstart"
        Me.ToolTip1.SetToolTip(Me.icashowstart, resources.GetString("icashowstart.ToolTip"))
        Me.icashowstart.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'icabandwidth
        '
        resources.ApplyResources(Me.icabandwidth, "icabandwidth")
        Me.icabandwidth.Name = "icabandwidth"
        Me.ToolTip1.SetToolTip(Me.icabandwidth, resources.GetString("icabandwidth.ToolTip"))
        Me.icabandwidth.UseVisualStyleBackColor = True
        '
        'icasound
        '
        resources.ApplyResources(Me.icasound, "icasound")
        Me.icasound.Name = "icasound"
        Me.ToolTip1.SetToolTip(Me.icasound, resources.GetString("icasound.ToolTip"))
        Me.icasound.UseVisualStyleBackColor = True
        '
        'icaping
        '
        resources.ApplyResources(Me.icaping, "icaping")
        Me.icaping.Name = "icaping"
        Me.ToolTip1.SetToolTip(Me.icaping, resources.GetString("icaping.ToolTip"))
        Me.icaping.UseVisualStyleBackColor = True
        '
        'icamfserver
        '
        resources.ApplyResources(Me.icamfserver, "icamfserver")
        Me.icamfserver.Name = "icamfserver"
        Me.ToolTip1.SetToolTip(Me.icamfserver, resources.GetString("icamfserver.ToolTip"))
        '
        'icaautoconnect
        '
        resources.ApplyResources(Me.icaautoconnect, "icaautoconnect")
        Me.icaautoconnect.Name = "icaautoconnect"
        Me.ToolTip1.SetToolTip(Me.icaautoconnect, resources.GetString("icaautoconnect.ToolTip"))
        Me.icaautoconnect.UseVisualStyleBackColor = True
        '
        'icahttpbrowsing
        '
        resources.ApplyResources(Me.icahttpbrowsing, "icahttpbrowsing")
        Me.icahttpbrowsing.FormattingEnabled = True
        Me.icahttpbrowsing.Items.AddRange(New Object() {resources.GetString("icahttpbrowsing.Items"), resources.GetString("icahttpbrowsing.Items1"), resources.GetString("icahttpbrowsing.Items2")})
        Me.icahttpbrowsing.Name = "icahttpbrowsing"
        Me.ToolTip1.SetToolTip(Me.icahttpbrowsing, resources.GetString("icahttpbrowsing.ToolTip"))
        '
        'icadirectory
        '
        resources.ApplyResources(Me.icadirectory, "icadirectory")
        Me.icadirectory.Name = "icadirectory"
        Me.ToolTip1.SetToolTip(Me.icadirectory, resources.GetString("icadirectory.ToolTip"))
        '
        'icaicon
        '
        resources.ApplyResources(Me.icaicon, "icaicon")
        Me.icaicon.Name = "icaicon"
        Me.ToolTip1.SetToolTip(Me.icaicon, resources.GetString("icaicon.ToolTip"))
        '
        'icacommand
        '
        resources.ApplyResources(Me.icacommand, "icacommand")
        Me.icacommand.Name = "icacommand"
        Me.ToolTip1.SetToolTip(Me.icacommand, resources.GetString("icacommand.ToolTip"))
        '
        'icadomain
        '
        resources.ApplyResources(Me.icadomain, "icadomain")
        Me.icadomain.Name = "icadomain"
        Me.ToolTip1.SetToolTip(Me.icadomain, resources.GetString("icadomain.ToolTip"))
        '
        'icalocalcopy
        '
        resources.ApplyResources(Me.icalocalcopy, "icalocalcopy")
        Me.icalocalcopy.Name = "icalocalcopy"
        Me.ToolTip1.SetToolTip(Me.icalocalcopy, resources.GetString("icalocalcopy.ToolTip"))
        Me.icalocalcopy.UseVisualStyleBackColor = True
        '
        'icapassword
        '
        resources.ApplyResources(Me.icapassword, "icapassword")
        Me.icapassword.Name = "icapassword"
        Me.ToolTip1.SetToolTip(Me.icapassword, resources.GetString("icapassword.ToolTip"))
        '
        'icausername
        '
        resources.ApplyResources(Me.icausername, "icausername")
        Me.icausername.Name = "icausername"
        Me.ToolTip1.SetToolTip(Me.icausername, resources.GetString("icausername.ToolTip"))
        '
        'icaresolution
        '
        resources.ApplyResources(Me.icaresolution, "icaresolution")
        Me.icaresolution.FormattingEnabled = True
        Me.icaresolution.Items.AddRange(New Object() {resources.GetString("icaresolution.Items"), resources.GetString("icaresolution.Items1"), resources.GetString("icaresolution.Items2"), resources.GetString("icaresolution.Items3"), resources.GetString("icaresolution.Items4"), resources.GetString("icaresolution.Items5"), resources.GetString("icaresolution.Items6")})
        Me.icaresolution.Name = "icaresolution"
        Me.ToolTip1.SetToolTip(Me.icaresolution, resources.GetString("icaresolution.ToolTip"))
        '
        'icareducer
        '
        resources.ApplyResources(Me.icareducer, "icareducer")
        Me.icareducer.Name = "icareducer"
        Me.ToolTip1.SetToolTip(Me.icareducer, resources.GetString("icareducer.ToolTip"))
        Me.icareducer.UseVisualStyleBackColor = True
        '
        'icareconnect
        '
        resources.ApplyResources(Me.icareconnect, "icareconnect")
        Me.icareconnect.Name = "icareconnect"
        Me.ToolTip1.SetToolTip(Me.icareconnect, resources.GetString("icareconnect.ToolTip"))
        '
        'icadescription
        '
        resources.ApplyResources(Me.icadescription, "icadescription")
        Me.icadescription.Name = "icadescription"
        Me.ToolTip1.SetToolTip(Me.icadescription, resources.GetString("icadescription.ToolTip"))
        '
        'icaapplication
        '
        resources.ApplyResources(Me.icaapplication, "icaapplication")
        Me.icaapplication.Name = "icaapplication"
        Me.ToolTip1.SetToolTip(Me.icaapplication, resources.GetString("icaapplication.ToolTip"))
        '
        'icahost
        '
        resources.ApplyResources(Me.icahost, "icahost")
        Me.icahost.Name = "icahost"
        Me.ToolTip1.SetToolTip(Me.icahost, resources.GetString("icahost.ToolTip"))
        '
        'icabrowserip
        '
        resources.ApplyResources(Me.icabrowserip, "icabrowserip")
        Me.icabrowserip.Name = "icabrowserip"
        Me.ToolTip1.SetToolTip(Me.icabrowserip, resources.GetString("icabrowserip.ToolTip"))
        '
        'icacolors
        '
        resources.ApplyResources(Me.icacolors, "icacolors")
        Me.icacolors.FormattingEnabled = True
        Me.icacolors.Items.AddRange(New Object() {resources.GetString("icacolors.Items"), resources.GetString("icacolors.Items1"), resources.GetString("icacolors.Items2")})
        Me.icacolors.Name = "icacolors"
        Me.ToolTip1.SetToolTip(Me.icacolors, resources.GetString("icacolors.ToolTip"))
        '
        'icaencryption
        '
        resources.ApplyResources(Me.icaencryption, "icaencryption")
        Me.icaencryption.FormattingEnabled = True
        Me.icaencryption.Items.AddRange(New Object() {resources.GetString("icaencryption.Items"), resources.GetString("icaencryption.Items1"), resources.GetString("icaencryption.Items2"), resources.GetString("icaencryption.Items3"), resources.GetString("icaencryption.Items4"), resources.GetString("icaencryption.Items5"), resources.GetString("icaencryption.Items6")})
        Me.icaencryption.Name = "icaencryption"
        Me.ToolTip1.SetToolTip(Me.icaencryption, resources.GetString("icaencryption.ToolTip"))
        '
        'icafullscreen
        '
        resources.ApplyResources(Me.icafullscreen, "icafullscreen")
        Me.icafullscreen.Name = "icafullscreen"
        Me.ToolTip1.SetToolTip(Me.icafullscreen, resources.GetString("icafullscreen.ToolTip"))
        Me.icafullscreen.UseVisualStyleBackColor = True
        '
        'icaalternate
        '
        resources.ApplyResources(Me.icaalternate, "icaalternate")
        Me.icaalternate.Name = "icaalternate"
        Me.ToolTip1.SetToolTip(Me.icaalternate, resources.GetString("icaalternate.ToolTip"))
        Me.icaalternate.UseVisualStyleBackColor = True
        '
        'icacomdevice
        '
        resources.ApplyResources(Me.icacomdevice, "icacomdevice")
        Me.icacomdevice.FormattingEnabled = True
        Me.icacomdevice.Items.AddRange(New Object() {resources.GetString("icacomdevice.Items"), resources.GetString("icacomdevice.Items1"), resources.GetString("icacomdevice.Items2"), resources.GetString("icacomdevice.Items3"), resources.GetString("icacomdevice.Items4"), resources.GetString("icacomdevice.Items5")})
        Me.icacomdevice.Name = "icacomdevice"
        Me.ToolTip1.SetToolTip(Me.icacomdevice, resources.GetString("icacomdevice.ToolTip"))
        '
        'icacomport
        '
        resources.ApplyResources(Me.icacomport, "icacomport")
        Me.icacomport.FormattingEnabled = True
        Me.icacomport.Items.AddRange(New Object() {resources.GetString("icacomport.Items"), resources.GetString("icacomport.Items1"), resources.GetString("icacomport.Items2"), resources.GetString("icacomport.Items3")})
        Me.icacomport.Name = "icacomport"
        Me.ToolTip1.SetToolTip(Me.icacomport, resources.GetString("icacomport.ToolTip"))
        '
        'icabase
        '
        resources.ApplyResources(Me.icabase, "icabase")
        Me.icabase.Name = "icabase"
        Me.ToolTip1.SetToolTip(Me.icabase, resources.GetString("icabase.ToolTip"))
        '
        'icarw
        '
        resources.ApplyResources(Me.icarw, "icarw")
        Me.icarw.FormattingEnabled = True
        Me.icarw.Items.AddRange(New Object() {resources.GetString("icarw.Items"), resources.GetString("icarw.Items1")})
        Me.icarw.Name = "icarw"
        Me.ToolTip1.SetToolTip(Me.icarw, resources.GetString("icarw.ToolTip"))
        '
        'icadevice
        '
        resources.ApplyResources(Me.icadevice, "icadevice")
        Me.icadevice.FormattingEnabled = True
        Me.icadevice.Items.AddRange(New Object() {resources.GetString("icadevice.Items"), resources.GetString("icadevice.Items1"), resources.GetString("icadevice.Items2")})
        Me.icadevice.Name = "icadevice"
        Me.ToolTip1.SetToolTip(Me.icadevice, resources.GetString("icadevice.ToolTip"))
        '
        'icadrives
        '
        resources.ApplyResources(Me.icadrives, "icadrives")
        Me.icadrives.FormattingEnabled = True
        Me.icadrives.Items.AddRange(New Object() {resources.GetString("icadrives.Items"), resources.GetString("icadrives.Items1"), resources.GetString("icadrives.Items2"), resources.GetString("icadrives.Items3"), resources.GetString("icadrives.Items4"), resources.GetString("icadrives.Items5"), resources.GetString("icadrives.Items6"), resources.GetString("icadrives.Items7"), resources.GetString("icadrives.Items8"), resources.GetString("icadrives.Items9"), resources.GetString("icadrives.Items10"), resources.GetString("icadrives.Items11"), resources.GetString("icadrives.Items12"), resources.GetString("icadrives.Items13"), resources.GetString("icadrives.Items14"), resources.GetString("icadrives.Items15"), resources.GetString("icadrives.Items16"), resources.GetString("icadrives.Items17"), resources.GetString("icadrives.Items18"), resources.GetString("icadrives.Items19"), resources.GetString("icadrives.Items20"), resources.GetString("icadrives.Items21"), resources.GetString("icadrives.Items22"), resources.GetString("icadrives.Items23"), resources.GetString("icadrives.Items24"), resources.GetString("icadrives.Items25")})
        Me.icadrives.Name = "icadrives"
        Me.ToolTip1.SetToolTip(Me.icadrives, resources.GetString("icadrives.ToolTip"))
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.icaoverscroll)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.icaproxytype)
        Me.TabPage1.Controls.Add(Me.icaproxyserver)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label148)
        Me.TabPage1.Controls.Add(Me.icafullscreen)
        Me.TabPage1.Controls.Add(Me.icabrowserip)
        Me.TabPage1.Controls.Add(Me.icahost)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.icaapplication)
        Me.TabPage1.Controls.Add(Me.icadescription)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.icareconnect)
        Me.TabPage1.Controls.Add(Me.Label287)
        Me.TabPage1.Controls.Add(Me.icaicon)
        Me.TabPage1.Controls.Add(Me.icaautoconnect)
        Me.TabPage1.Controls.Add(Me.icamfserver)
        Me.TabPage1.Controls.Add(Me.Label142)
        Me.TabPage1.Controls.Add(Me.Label147)
        Me.TabPage1.Controls.Add(Me.Label143)
        Me.TabPage1.Controls.Add(Me.Label146)
        Me.TabPage1.Controls.Add(Me.Label145)
        Me.TabPage1.Controls.Add(Me.Label144)
        Me.TabPage1.Controls.Add(Me.Label135)
        Me.TabPage1.Controls.Add(Me.Label282)
        Me.TabPage1.Controls.Add(Me.icabandwidth)
        Me.TabPage1.Controls.Add(Me.Label285)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.icaping)
        Me.TabPage1.Controls.Add(Me.icabrowsing)
        Me.TabPage1.Controls.Add(Me.Label288)
        Me.TabPage1.Controls.Add(Me.icaalternate)
        Me.TabPage1.Controls.Add(Me.icalocalcopy)
        Me.TabPage1.Controls.Add(Me.icareducer)
        Me.TabPage1.Controls.Add(Me.icacolors)
        Me.TabPage1.Controls.Add(Me.icaresolution)
        Me.TabPage1.Controls.Add(Me.icaencryption)
        Me.TabPage1.Controls.Add(Me.Label284)
        Me.TabPage1.Controls.Add(Me.icausername)
        Me.TabPage1.Controls.Add(Me.icapassword)
        Me.TabPage1.Controls.Add(Me.icadomain)
        Me.TabPage1.Controls.Add(Me.Label137)
        Me.TabPage1.Controls.Add(Me.icahttpbrowsing)
        Me.TabPage1.Controls.Add(Me.Label138)
        Me.TabPage1.Controls.Add(Me.Label140)
        Me.TabPage1.Controls.Add(Me.Label139)
        Me.TabPage1.Name = "TabPage1"
        Me.ToolTip1.SetToolTip(Me.TabPage1, resources.GetString("TabPage1.ToolTip"))
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'icaoverscroll
        '
        resources.ApplyResources(Me.icaoverscroll, "icaoverscroll")
        Me.icaoverscroll.Name = "icaoverscroll"
        Me.ToolTip1.SetToolTip(Me.icaoverscroll, resources.GetString("icaoverscroll.ToolTip"))
        '
        'icaproxytype
        '
        resources.ApplyResources(Me.icaproxytype, "icaproxytype")
        Me.icaproxytype.FormattingEnabled = True
        Me.icaproxytype.Items.AddRange(New Object() {resources.GetString("icaproxytype.Items"), resources.GetString("icaproxytype.Items1"), resources.GetString("icaproxytype.Items2")})
        Me.icaproxytype.Name = "icaproxytype"
        Me.ToolTip1.SetToolTip(Me.icaproxytype, resources.GetString("icaproxytype.ToolTip"))
        '
        'icaproxyserver
        '
        resources.ApplyResources(Me.icaproxyserver, "icaproxyserver")
        Me.icaproxyserver.Name = "icaproxyserver"
        Me.ToolTip1.SetToolTip(Me.icaproxyserver, resources.GetString("icaproxyserver.ToolTip"))
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.icacomdevice)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.icacomport)
        Me.TabPage2.Controls.Add(Me.icadrives)
        Me.TabPage2.Controls.Add(Me.icabase)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.icarw)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.icadevice)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Name = "TabPage2"
        Me.ToolTip1.SetToolTip(Me.TabPage2, resources.GetString("TabPage2.ToolTip"))
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Controls.Add(Me.Label102)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.icahot14a)
        Me.TabPage3.Controls.Add(Me.icahot14)
        Me.TabPage3.Controls.Add(Me.icahot13a)
        Me.TabPage3.Controls.Add(Me.icahot13)
        Me.TabPage3.Controls.Add(Me.icahot12a)
        Me.TabPage3.Controls.Add(Me.icahot12)
        Me.TabPage3.Controls.Add(Me.icahot11a)
        Me.TabPage3.Controls.Add(Me.icahot11)
        Me.TabPage3.Controls.Add(Me.icahot10a)
        Me.TabPage3.Controls.Add(Me.icahot10)
        Me.TabPage3.Controls.Add(Me.icahot9a)
        Me.TabPage3.Controls.Add(Me.icahot9)
        Me.TabPage3.Controls.Add(Me.icahot8a)
        Me.TabPage3.Controls.Add(Me.icahot8)
        Me.TabPage3.Controls.Add(Me.icahot7a)
        Me.TabPage3.Controls.Add(Me.icahot7)
        Me.TabPage3.Controls.Add(Me.icahot6a)
        Me.TabPage3.Controls.Add(Me.icahot6)
        Me.TabPage3.Controls.Add(Me.icahot5a)
        Me.TabPage3.Controls.Add(Me.icahot5)
        Me.TabPage3.Controls.Add(Me.icahot4a)
        Me.TabPage3.Controls.Add(Me.icahot4)
        Me.TabPage3.Controls.Add(Me.icahot3a)
        Me.TabPage3.Controls.Add(Me.icahot3)
        Me.TabPage3.Controls.Add(Me.icahot2a)
        Me.TabPage3.Controls.Add(Me.icahot2)
        Me.TabPage3.Controls.Add(Me.icahot1a)
        Me.TabPage3.Controls.Add(Me.icahot1)
        Me.TabPage3.Name = "TabPage3"
        Me.ToolTip1.SetToolTip(Me.TabPage3, resources.GetString("TabPage3.ToolTip"))
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.Name = "Label102"
        Me.ToolTip1.SetToolTip(Me.Label102, resources.GetString("Label102.ToolTip"))
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        Me.ToolTip1.SetToolTip(Me.Label73, resources.GetString("Label73.ToolTip"))
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        Me.ToolTip1.SetToolTip(Me.Label67, resources.GetString("Label67.ToolTip"))
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        Me.ToolTip1.SetToolTip(Me.Label66, resources.GetString("Label66.ToolTip"))
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        Me.ToolTip1.SetToolTip(Me.Label64, resources.GetString("Label64.ToolTip"))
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
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Name = "Label61"
        Me.ToolTip1.SetToolTip(Me.Label61, resources.GetString("Label61.ToolTip"))
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        Me.ToolTip1.SetToolTip(Me.Label55, resources.GetString("Label55.ToolTip"))
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Name = "Label60"
        Me.ToolTip1.SetToolTip(Me.Label60, resources.GetString("Label60.ToolTip"))
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Name = "Label54"
        Me.ToolTip1.SetToolTip(Me.Label54, resources.GetString("Label54.ToolTip"))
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
        'icahot14a
        '
        resources.ApplyResources(Me.icahot14a, "icahot14a")
        Me.icahot14a.FormattingEnabled = True
        Me.icahot14a.Items.AddRange(New Object() {resources.GetString("icahot14a.Items"), resources.GetString("icahot14a.Items1"), resources.GetString("icahot14a.Items2"), resources.GetString("icahot14a.Items3"), resources.GetString("icahot14a.Items4"), resources.GetString("icahot14a.Items5"), resources.GetString("icahot14a.Items6"), resources.GetString("icahot14a.Items7"), resources.GetString("icahot14a.Items8"), resources.GetString("icahot14a.Items9"), resources.GetString("icahot14a.Items10"), resources.GetString("icahot14a.Items11"), resources.GetString("icahot14a.Items12"), resources.GetString("icahot14a.Items13"), resources.GetString("icahot14a.Items14")})
        Me.icahot14a.Name = "icahot14a"
        Me.ToolTip1.SetToolTip(Me.icahot14a, resources.GetString("icahot14a.ToolTip"))
        '
        'icahot14
        '
        resources.ApplyResources(Me.icahot14, "icahot14")
        Me.icahot14.FormattingEnabled = True
        Me.icahot14.Items.AddRange(New Object() {resources.GetString("icahot14.Items"), resources.GetString("icahot14.Items1"), resources.GetString("icahot14.Items2"), resources.GetString("icahot14.Items3"), resources.GetString("icahot14.Items4"), resources.GetString("icahot14.Items5")})
        Me.icahot14.Name = "icahot14"
        Me.ToolTip1.SetToolTip(Me.icahot14, resources.GetString("icahot14.ToolTip"))
        '
        'icahot13a
        '
        resources.ApplyResources(Me.icahot13a, "icahot13a")
        Me.icahot13a.FormattingEnabled = True
        Me.icahot13a.Items.AddRange(New Object() {resources.GetString("icahot13a.Items"), resources.GetString("icahot13a.Items1"), resources.GetString("icahot13a.Items2"), resources.GetString("icahot13a.Items3"), resources.GetString("icahot13a.Items4"), resources.GetString("icahot13a.Items5"), resources.GetString("icahot13a.Items6"), resources.GetString("icahot13a.Items7"), resources.GetString("icahot13a.Items8"), resources.GetString("icahot13a.Items9"), resources.GetString("icahot13a.Items10"), resources.GetString("icahot13a.Items11"), resources.GetString("icahot13a.Items12"), resources.GetString("icahot13a.Items13"), resources.GetString("icahot13a.Items14")})
        Me.icahot13a.Name = "icahot13a"
        Me.ToolTip1.SetToolTip(Me.icahot13a, resources.GetString("icahot13a.ToolTip"))
        '
        'icahot13
        '
        resources.ApplyResources(Me.icahot13, "icahot13")
        Me.icahot13.FormattingEnabled = True
        Me.icahot13.Items.AddRange(New Object() {resources.GetString("icahot13.Items"), resources.GetString("icahot13.Items1"), resources.GetString("icahot13.Items2"), resources.GetString("icahot13.Items3"), resources.GetString("icahot13.Items4"), resources.GetString("icahot13.Items5")})
        Me.icahot13.Name = "icahot13"
        Me.ToolTip1.SetToolTip(Me.icahot13, resources.GetString("icahot13.ToolTip"))
        '
        'icahot12a
        '
        resources.ApplyResources(Me.icahot12a, "icahot12a")
        Me.icahot12a.FormattingEnabled = True
        Me.icahot12a.Items.AddRange(New Object() {resources.GetString("icahot12a.Items"), resources.GetString("icahot12a.Items1"), resources.GetString("icahot12a.Items2"), resources.GetString("icahot12a.Items3"), resources.GetString("icahot12a.Items4"), resources.GetString("icahot12a.Items5"), resources.GetString("icahot12a.Items6"), resources.GetString("icahot12a.Items7"), resources.GetString("icahot12a.Items8"), resources.GetString("icahot12a.Items9"), resources.GetString("icahot12a.Items10"), resources.GetString("icahot12a.Items11"), resources.GetString("icahot12a.Items12"), resources.GetString("icahot12a.Items13"), resources.GetString("icahot12a.Items14")})
        Me.icahot12a.Name = "icahot12a"
        Me.ToolTip1.SetToolTip(Me.icahot12a, resources.GetString("icahot12a.ToolTip"))
        '
        'icahot12
        '
        resources.ApplyResources(Me.icahot12, "icahot12")
        Me.icahot12.FormattingEnabled = True
        Me.icahot12.Items.AddRange(New Object() {resources.GetString("icahot12.Items"), resources.GetString("icahot12.Items1"), resources.GetString("icahot12.Items2"), resources.GetString("icahot12.Items3"), resources.GetString("icahot12.Items4"), resources.GetString("icahot12.Items5")})
        Me.icahot12.Name = "icahot12"
        Me.ToolTip1.SetToolTip(Me.icahot12, resources.GetString("icahot12.ToolTip"))
        '
        'icahot11a
        '
        resources.ApplyResources(Me.icahot11a, "icahot11a")
        Me.icahot11a.FormattingEnabled = True
        Me.icahot11a.Items.AddRange(New Object() {resources.GetString("icahot11a.Items"), resources.GetString("icahot11a.Items1"), resources.GetString("icahot11a.Items2"), resources.GetString("icahot11a.Items3"), resources.GetString("icahot11a.Items4"), resources.GetString("icahot11a.Items5"), resources.GetString("icahot11a.Items6"), resources.GetString("icahot11a.Items7"), resources.GetString("icahot11a.Items8"), resources.GetString("icahot11a.Items9"), resources.GetString("icahot11a.Items10"), resources.GetString("icahot11a.Items11"), resources.GetString("icahot11a.Items12"), resources.GetString("icahot11a.Items13"), resources.GetString("icahot11a.Items14")})
        Me.icahot11a.Name = "icahot11a"
        Me.ToolTip1.SetToolTip(Me.icahot11a, resources.GetString("icahot11a.ToolTip"))
        '
        'icahot11
        '
        resources.ApplyResources(Me.icahot11, "icahot11")
        Me.icahot11.FormattingEnabled = True
        Me.icahot11.Items.AddRange(New Object() {resources.GetString("icahot11.Items"), resources.GetString("icahot11.Items1"), resources.GetString("icahot11.Items2"), resources.GetString("icahot11.Items3"), resources.GetString("icahot11.Items4"), resources.GetString("icahot11.Items5")})
        Me.icahot11.Name = "icahot11"
        Me.ToolTip1.SetToolTip(Me.icahot11, resources.GetString("icahot11.ToolTip"))
        '
        'icahot10a
        '
        resources.ApplyResources(Me.icahot10a, "icahot10a")
        Me.icahot10a.FormattingEnabled = True
        Me.icahot10a.Items.AddRange(New Object() {resources.GetString("icahot10a.Items"), resources.GetString("icahot10a.Items1"), resources.GetString("icahot10a.Items2"), resources.GetString("icahot10a.Items3"), resources.GetString("icahot10a.Items4"), resources.GetString("icahot10a.Items5"), resources.GetString("icahot10a.Items6"), resources.GetString("icahot10a.Items7"), resources.GetString("icahot10a.Items8"), resources.GetString("icahot10a.Items9"), resources.GetString("icahot10a.Items10"), resources.GetString("icahot10a.Items11"), resources.GetString("icahot10a.Items12"), resources.GetString("icahot10a.Items13"), resources.GetString("icahot10a.Items14")})
        Me.icahot10a.Name = "icahot10a"
        Me.ToolTip1.SetToolTip(Me.icahot10a, resources.GetString("icahot10a.ToolTip"))
        '
        'icahot10
        '
        resources.ApplyResources(Me.icahot10, "icahot10")
        Me.icahot10.FormattingEnabled = True
        Me.icahot10.Items.AddRange(New Object() {resources.GetString("icahot10.Items"), resources.GetString("icahot10.Items1"), resources.GetString("icahot10.Items2"), resources.GetString("icahot10.Items3"), resources.GetString("icahot10.Items4"), resources.GetString("icahot10.Items5")})
        Me.icahot10.Name = "icahot10"
        Me.ToolTip1.SetToolTip(Me.icahot10, resources.GetString("icahot10.ToolTip"))
        '
        'icahot9a
        '
        resources.ApplyResources(Me.icahot9a, "icahot9a")
        Me.icahot9a.FormattingEnabled = True
        Me.icahot9a.Items.AddRange(New Object() {resources.GetString("icahot9a.Items"), resources.GetString("icahot9a.Items1"), resources.GetString("icahot9a.Items2"), resources.GetString("icahot9a.Items3"), resources.GetString("icahot9a.Items4"), resources.GetString("icahot9a.Items5"), resources.GetString("icahot9a.Items6"), resources.GetString("icahot9a.Items7"), resources.GetString("icahot9a.Items8"), resources.GetString("icahot9a.Items9"), resources.GetString("icahot9a.Items10"), resources.GetString("icahot9a.Items11"), resources.GetString("icahot9a.Items12"), resources.GetString("icahot9a.Items13"), resources.GetString("icahot9a.Items14")})
        Me.icahot9a.Name = "icahot9a"
        Me.ToolTip1.SetToolTip(Me.icahot9a, resources.GetString("icahot9a.ToolTip"))
        '
        'icahot9
        '
        resources.ApplyResources(Me.icahot9, "icahot9")
        Me.icahot9.FormattingEnabled = True
        Me.icahot9.Items.AddRange(New Object() {resources.GetString("icahot9.Items"), resources.GetString("icahot9.Items1"), resources.GetString("icahot9.Items2"), resources.GetString("icahot9.Items3"), resources.GetString("icahot9.Items4"), resources.GetString("icahot9.Items5")})
        Me.icahot9.Name = "icahot9"
        Me.ToolTip1.SetToolTip(Me.icahot9, resources.GetString("icahot9.ToolTip"))
        '
        'icahot8a
        '
        resources.ApplyResources(Me.icahot8a, "icahot8a")
        Me.icahot8a.FormattingEnabled = True
        Me.icahot8a.Items.AddRange(New Object() {resources.GetString("icahot8a.Items"), resources.GetString("icahot8a.Items1"), resources.GetString("icahot8a.Items2"), resources.GetString("icahot8a.Items3"), resources.GetString("icahot8a.Items4"), resources.GetString("icahot8a.Items5"), resources.GetString("icahot8a.Items6"), resources.GetString("icahot8a.Items7"), resources.GetString("icahot8a.Items8"), resources.GetString("icahot8a.Items9"), resources.GetString("icahot8a.Items10"), resources.GetString("icahot8a.Items11"), resources.GetString("icahot8a.Items12"), resources.GetString("icahot8a.Items13"), resources.GetString("icahot8a.Items14")})
        Me.icahot8a.Name = "icahot8a"
        Me.ToolTip1.SetToolTip(Me.icahot8a, resources.GetString("icahot8a.ToolTip"))
        '
        'icahot8
        '
        resources.ApplyResources(Me.icahot8, "icahot8")
        Me.icahot8.FormattingEnabled = True
        Me.icahot8.Items.AddRange(New Object() {resources.GetString("icahot8.Items"), resources.GetString("icahot8.Items1"), resources.GetString("icahot8.Items2"), resources.GetString("icahot8.Items3"), resources.GetString("icahot8.Items4"), resources.GetString("icahot8.Items5")})
        Me.icahot8.Name = "icahot8"
        Me.ToolTip1.SetToolTip(Me.icahot8, resources.GetString("icahot8.ToolTip"))
        '
        'icahot7a
        '
        resources.ApplyResources(Me.icahot7a, "icahot7a")
        Me.icahot7a.FormattingEnabled = True
        Me.icahot7a.Items.AddRange(New Object() {resources.GetString("icahot7a.Items"), resources.GetString("icahot7a.Items1"), resources.GetString("icahot7a.Items2"), resources.GetString("icahot7a.Items3"), resources.GetString("icahot7a.Items4"), resources.GetString("icahot7a.Items5"), resources.GetString("icahot7a.Items6"), resources.GetString("icahot7a.Items7"), resources.GetString("icahot7a.Items8"), resources.GetString("icahot7a.Items9"), resources.GetString("icahot7a.Items10"), resources.GetString("icahot7a.Items11"), resources.GetString("icahot7a.Items12"), resources.GetString("icahot7a.Items13"), resources.GetString("icahot7a.Items14")})
        Me.icahot7a.Name = "icahot7a"
        Me.ToolTip1.SetToolTip(Me.icahot7a, resources.GetString("icahot7a.ToolTip"))
        '
        'icahot7
        '
        resources.ApplyResources(Me.icahot7, "icahot7")
        Me.icahot7.FormattingEnabled = True
        Me.icahot7.Items.AddRange(New Object() {resources.GetString("icahot7.Items"), resources.GetString("icahot7.Items1"), resources.GetString("icahot7.Items2"), resources.GetString("icahot7.Items3"), resources.GetString("icahot7.Items4"), resources.GetString("icahot7.Items5")})
        Me.icahot7.Name = "icahot7"
        Me.ToolTip1.SetToolTip(Me.icahot7, resources.GetString("icahot7.ToolTip"))
        '
        'icahot6a
        '
        resources.ApplyResources(Me.icahot6a, "icahot6a")
        Me.icahot6a.FormattingEnabled = True
        Me.icahot6a.Items.AddRange(New Object() {resources.GetString("icahot6a.Items"), resources.GetString("icahot6a.Items1"), resources.GetString("icahot6a.Items2"), resources.GetString("icahot6a.Items3"), resources.GetString("icahot6a.Items4"), resources.GetString("icahot6a.Items5"), resources.GetString("icahot6a.Items6"), resources.GetString("icahot6a.Items7"), resources.GetString("icahot6a.Items8"), resources.GetString("icahot6a.Items9"), resources.GetString("icahot6a.Items10"), resources.GetString("icahot6a.Items11"), resources.GetString("icahot6a.Items12"), resources.GetString("icahot6a.Items13"), resources.GetString("icahot6a.Items14")})
        Me.icahot6a.Name = "icahot6a"
        Me.ToolTip1.SetToolTip(Me.icahot6a, resources.GetString("icahot6a.ToolTip"))
        '
        'icahot6
        '
        resources.ApplyResources(Me.icahot6, "icahot6")
        Me.icahot6.FormattingEnabled = True
        Me.icahot6.Items.AddRange(New Object() {resources.GetString("icahot6.Items"), resources.GetString("icahot6.Items1"), resources.GetString("icahot6.Items2"), resources.GetString("icahot6.Items3"), resources.GetString("icahot6.Items4"), resources.GetString("icahot6.Items5")})
        Me.icahot6.Name = "icahot6"
        Me.ToolTip1.SetToolTip(Me.icahot6, resources.GetString("icahot6.ToolTip"))
        '
        'icahot5a
        '
        resources.ApplyResources(Me.icahot5a, "icahot5a")
        Me.icahot5a.FormattingEnabled = True
        Me.icahot5a.Items.AddRange(New Object() {resources.GetString("icahot5a.Items"), resources.GetString("icahot5a.Items1"), resources.GetString("icahot5a.Items2"), resources.GetString("icahot5a.Items3"), resources.GetString("icahot5a.Items4"), resources.GetString("icahot5a.Items5"), resources.GetString("icahot5a.Items6"), resources.GetString("icahot5a.Items7"), resources.GetString("icahot5a.Items8"), resources.GetString("icahot5a.Items9"), resources.GetString("icahot5a.Items10"), resources.GetString("icahot5a.Items11"), resources.GetString("icahot5a.Items12"), resources.GetString("icahot5a.Items13"), resources.GetString("icahot5a.Items14")})
        Me.icahot5a.Name = "icahot5a"
        Me.ToolTip1.SetToolTip(Me.icahot5a, resources.GetString("icahot5a.ToolTip"))
        '
        'icahot5
        '
        resources.ApplyResources(Me.icahot5, "icahot5")
        Me.icahot5.FormattingEnabled = True
        Me.icahot5.Items.AddRange(New Object() {resources.GetString("icahot5.Items"), resources.GetString("icahot5.Items1"), resources.GetString("icahot5.Items2"), resources.GetString("icahot5.Items3"), resources.GetString("icahot5.Items4"), resources.GetString("icahot5.Items5")})
        Me.icahot5.Name = "icahot5"
        Me.ToolTip1.SetToolTip(Me.icahot5, resources.GetString("icahot5.ToolTip"))
        '
        'icahot4a
        '
        resources.ApplyResources(Me.icahot4a, "icahot4a")
        Me.icahot4a.FormattingEnabled = True
        Me.icahot4a.Items.AddRange(New Object() {resources.GetString("icahot4a.Items"), resources.GetString("icahot4a.Items1"), resources.GetString("icahot4a.Items2"), resources.GetString("icahot4a.Items3"), resources.GetString("icahot4a.Items4"), resources.GetString("icahot4a.Items5"), resources.GetString("icahot4a.Items6"), resources.GetString("icahot4a.Items7"), resources.GetString("icahot4a.Items8"), resources.GetString("icahot4a.Items9"), resources.GetString("icahot4a.Items10"), resources.GetString("icahot4a.Items11"), resources.GetString("icahot4a.Items12"), resources.GetString("icahot4a.Items13"), resources.GetString("icahot4a.Items14")})
        Me.icahot4a.Name = "icahot4a"
        Me.ToolTip1.SetToolTip(Me.icahot4a, resources.GetString("icahot4a.ToolTip"))
        '
        'icahot4
        '
        resources.ApplyResources(Me.icahot4, "icahot4")
        Me.icahot4.FormattingEnabled = True
        Me.icahot4.Items.AddRange(New Object() {resources.GetString("icahot4.Items"), resources.GetString("icahot4.Items1"), resources.GetString("icahot4.Items2"), resources.GetString("icahot4.Items3"), resources.GetString("icahot4.Items4"), resources.GetString("icahot4.Items5")})
        Me.icahot4.Name = "icahot4"
        Me.ToolTip1.SetToolTip(Me.icahot4, resources.GetString("icahot4.ToolTip"))
        '
        'icahot3a
        '
        resources.ApplyResources(Me.icahot3a, "icahot3a")
        Me.icahot3a.FormattingEnabled = True
        Me.icahot3a.Items.AddRange(New Object() {resources.GetString("icahot3a.Items"), resources.GetString("icahot3a.Items1"), resources.GetString("icahot3a.Items2"), resources.GetString("icahot3a.Items3"), resources.GetString("icahot3a.Items4"), resources.GetString("icahot3a.Items5"), resources.GetString("icahot3a.Items6"), resources.GetString("icahot3a.Items7"), resources.GetString("icahot3a.Items8"), resources.GetString("icahot3a.Items9"), resources.GetString("icahot3a.Items10"), resources.GetString("icahot3a.Items11"), resources.GetString("icahot3a.Items12"), resources.GetString("icahot3a.Items13"), resources.GetString("icahot3a.Items14")})
        Me.icahot3a.Name = "icahot3a"
        Me.ToolTip1.SetToolTip(Me.icahot3a, resources.GetString("icahot3a.ToolTip"))
        '
        'icahot3
        '
        resources.ApplyResources(Me.icahot3, "icahot3")
        Me.icahot3.FormattingEnabled = True
        Me.icahot3.Items.AddRange(New Object() {resources.GetString("icahot3.Items"), resources.GetString("icahot3.Items1"), resources.GetString("icahot3.Items2"), resources.GetString("icahot3.Items3"), resources.GetString("icahot3.Items4"), resources.GetString("icahot3.Items5")})
        Me.icahot3.Name = "icahot3"
        Me.ToolTip1.SetToolTip(Me.icahot3, resources.GetString("icahot3.ToolTip"))
        '
        'icahot2a
        '
        resources.ApplyResources(Me.icahot2a, "icahot2a")
        Me.icahot2a.FormattingEnabled = True
        Me.icahot2a.Items.AddRange(New Object() {resources.GetString("icahot2a.Items"), resources.GetString("icahot2a.Items1"), resources.GetString("icahot2a.Items2"), resources.GetString("icahot2a.Items3"), resources.GetString("icahot2a.Items4"), resources.GetString("icahot2a.Items5"), resources.GetString("icahot2a.Items6"), resources.GetString("icahot2a.Items7"), resources.GetString("icahot2a.Items8"), resources.GetString("icahot2a.Items9"), resources.GetString("icahot2a.Items10"), resources.GetString("icahot2a.Items11"), resources.GetString("icahot2a.Items12"), resources.GetString("icahot2a.Items13"), resources.GetString("icahot2a.Items14")})
        Me.icahot2a.Name = "icahot2a"
        Me.ToolTip1.SetToolTip(Me.icahot2a, resources.GetString("icahot2a.ToolTip"))
        '
        'icahot2
        '
        resources.ApplyResources(Me.icahot2, "icahot2")
        Me.icahot2.FormattingEnabled = True
        Me.icahot2.Items.AddRange(New Object() {resources.GetString("icahot2.Items"), resources.GetString("icahot2.Items1"), resources.GetString("icahot2.Items2"), resources.GetString("icahot2.Items3"), resources.GetString("icahot2.Items4"), resources.GetString("icahot2.Items5")})
        Me.icahot2.Name = "icahot2"
        Me.ToolTip1.SetToolTip(Me.icahot2, resources.GetString("icahot2.ToolTip"))
        '
        'icahot1a
        '
        resources.ApplyResources(Me.icahot1a, "icahot1a")
        Me.icahot1a.FormattingEnabled = True
        Me.icahot1a.Items.AddRange(New Object() {resources.GetString("icahot1a.Items"), resources.GetString("icahot1a.Items1"), resources.GetString("icahot1a.Items2"), resources.GetString("icahot1a.Items3"), resources.GetString("icahot1a.Items4"), resources.GetString("icahot1a.Items5"), resources.GetString("icahot1a.Items6"), resources.GetString("icahot1a.Items7"), resources.GetString("icahot1a.Items8"), resources.GetString("icahot1a.Items9"), resources.GetString("icahot1a.Items10"), resources.GetString("icahot1a.Items11"), resources.GetString("icahot1a.Items12"), resources.GetString("icahot1a.Items13"), resources.GetString("icahot1a.Items14")})
        Me.icahot1a.Name = "icahot1a"
        Me.ToolTip1.SetToolTip(Me.icahot1a, resources.GetString("icahot1a.ToolTip"))
        '
        'icahot1
        '
        resources.ApplyResources(Me.icahot1, "icahot1")
        Me.icahot1.FormattingEnabled = True
        Me.icahot1.Items.AddRange(New Object() {resources.GetString("icahot1.Items"), resources.GetString("icahot1.Items1"), resources.GetString("icahot1.Items2"), resources.GetString("icahot1.Items3"), resources.GetString("icahot1.Items4"), resources.GetString("icahot1.Items5")})
        Me.icahot1.Name = "icahot1"
        Me.ToolTip1.SetToolTip(Me.icahot1, resources.GetString("icahot1.ToolTip"))
        '
        'Linuxv7_ICA
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.icastartmenutitel)
        Me.Controls.Add(Me.icashowdesktop)
        Me.Controls.Add(Me.icashowstart)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.icasound)
        Me.Controls.Add(Me.icadirectory)
        Me.Controls.Add(Me.icacommand)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Linuxv7_ICA"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents icabrowsing As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents icastartmenutitel As System.Windows.Forms.TextBox
    Friend WithEvents icashowdesktop As System.Windows.Forms.CheckBox
    Friend WithEvents icashowstart As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents icabandwidth As System.Windows.Forms.CheckBox
    Friend WithEvents icasound As System.Windows.Forms.CheckBox
    Friend WithEvents icaping As System.Windows.Forms.CheckBox
    Friend WithEvents icamfserver As System.Windows.Forms.TextBox
    Friend WithEvents icaautoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents icahttpbrowsing As System.Windows.Forms.ComboBox
    Friend WithEvents icadirectory As System.Windows.Forms.TextBox
    Friend WithEvents icaicon As System.Windows.Forms.TextBox
    Friend WithEvents icacommand As System.Windows.Forms.TextBox
    Friend WithEvents icadomain As System.Windows.Forms.TextBox
    Friend WithEvents icalocalcopy As System.Windows.Forms.CheckBox
    Friend WithEvents icapassword As System.Windows.Forms.TextBox
    Friend WithEvents icausername As System.Windows.Forms.TextBox
    Friend WithEvents icaresolution As System.Windows.Forms.ComboBox
    Friend WithEvents icareducer As System.Windows.Forms.CheckBox
    Friend WithEvents icareconnect As System.Windows.Forms.TextBox
    Friend WithEvents icadescription As System.Windows.Forms.TextBox
    Friend WithEvents icaapplication As System.Windows.Forms.TextBox
    Friend WithEvents icahost As System.Windows.Forms.TextBox
    Friend WithEvents icabrowserip As System.Windows.Forms.TextBox
    Friend WithEvents icacolors As System.Windows.Forms.ComboBox
    Friend WithEvents icaencryption As System.Windows.Forms.ComboBox
    Friend WithEvents icafullscreen As System.Windows.Forms.CheckBox
    Friend WithEvents icaalternate As System.Windows.Forms.CheckBox
    Friend WithEvents icacomdevice As System.Windows.Forms.ComboBox
    Friend WithEvents icacomport As System.Windows.Forms.ComboBox
    Friend WithEvents icabase As System.Windows.Forms.TextBox
    Friend WithEvents icarw As System.Windows.Forms.ComboBox
    Friend WithEvents icadevice As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents icadrives As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents icahot14a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot14 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot13a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot13 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot12a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot12 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot11a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot11 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot10a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot10 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot9a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot9 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot8a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot8 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot7a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot7 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot6a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot6 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot5a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot5 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot4a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot4 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot3a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot3 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot2a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot2 As System.Windows.Forms.ComboBox
    Friend WithEvents icahot1a As System.Windows.Forms.ComboBox
    Friend WithEvents icahot1 As System.Windows.Forms.ComboBox
    Friend WithEvents icaproxytype As System.Windows.Forms.ComboBox
    Friend WithEvents icaproxyserver As System.Windows.Forms.TextBox
    Friend WithEvents icaoverscroll As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
