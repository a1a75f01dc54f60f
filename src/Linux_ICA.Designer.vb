<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linux_ICA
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux_ICA))
        Me.icabandwidth = New System.Windows.Forms.CheckBox()
        Me.icasound = New System.Windows.Forms.CheckBox()
        Me.icaping = New System.Windows.Forms.CheckBox()
        Me.icamfserver = New System.Windows.Forms.TextBox()
        Me.icaautoconnect = New System.Windows.Forms.CheckBox()
        Me.icahttpbrowsing = New System.Windows.Forms.ComboBox()
        Me.icadirectory = New System.Windows.Forms.TextBox()
        Me.icaicon = New System.Windows.Forms.TextBox()
        Me.icacommand = New System.Windows.Forms.TextBox()
        Me.icadomain = New System.Windows.Forms.TextBox()
        Me.icalocalcopy = New System.Windows.Forms.CheckBox()
        Me.icapassword = New System.Windows.Forms.TextBox()
        Me.icausername = New System.Windows.Forms.TextBox()
        Me.icaresolution = New System.Windows.Forms.ComboBox()
        Me.icareducer = New System.Windows.Forms.CheckBox()
        Me.icareconnect = New System.Windows.Forms.TextBox()
        Me.icadescription = New System.Windows.Forms.TextBox()
        Me.icaapplication = New System.Windows.Forms.TextBox()
        Me.icahost = New System.Windows.Forms.TextBox()
        Me.icabrowserip = New System.Windows.Forms.TextBox()
        Me.icacolors = New System.Windows.Forms.ComboBox()
        Me.icaencryption = New System.Windows.Forms.ComboBox()
        Me.icafullscreen = New System.Windows.Forms.CheckBox()
        Me.icaalternate = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.icabrowsing = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.icastartmenutitel = New System.Windows.Forms.TextBox()
        Me.icashowdesktop = New System.Windows.Forms.CheckBox()
        Me.icashowstart = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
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
        Me.icacolors.Items.AddRange(New Object() {resources.GetString("icacolors.Items"), resources.GetString("icacolors.Items1"), resources.GetString("icacolors.Items2"), resources.GetString("icacolors.Items3")})
        Me.icacolors.Name = "icacolors"
        Me.ToolTip1.SetToolTip(Me.icacolors, resources.GetString("icacolors.ToolTip"))
        '
        'icaencryption
        '
        resources.ApplyResources(Me.icaencryption, "icaencryption")
        Me.icaencryption.FormattingEnabled = True
        Me.icaencryption.Items.AddRange(New Object() {resources.GetString("icaencryption.Items"), resources.GetString("icaencryption.Items1"), resources.GetString("icaencryption.Items2"), resources.GetString("icaencryption.Items3"), resources.GetString("icaencryption.Items4"), resources.GetString("icaencryption.Items5")})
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
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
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
        'Linux_ICA
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label288)
        Me.Controls.Add(Me.Label287)
        Me.Controls.Add(Me.icabrowsing)
        Me.Controls.Add(Me.Label285)
        Me.Controls.Add(Me.Label284)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label282)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.icastartmenutitel)
        Me.Controls.Add(Me.icashowdesktop)
        Me.Controls.Add(Me.icashowstart)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.icabandwidth)
        Me.Controls.Add(Me.icasound)
        Me.Controls.Add(Me.icaping)
        Me.Controls.Add(Me.icamfserver)
        Me.Controls.Add(Me.icaautoconnect)
        Me.Controls.Add(Me.icahttpbrowsing)
        Me.Controls.Add(Me.icadirectory)
        Me.Controls.Add(Me.icaicon)
        Me.Controls.Add(Me.icacommand)
        Me.Controls.Add(Me.icadomain)
        Me.Controls.Add(Me.icalocalcopy)
        Me.Controls.Add(Me.icapassword)
        Me.Controls.Add(Me.icausername)
        Me.Controls.Add(Me.icaresolution)
        Me.Controls.Add(Me.icareducer)
        Me.Controls.Add(Me.icareconnect)
        Me.Controls.Add(Me.icadescription)
        Me.Controls.Add(Me.icaapplication)
        Me.Controls.Add(Me.icahost)
        Me.Controls.Add(Me.icabrowserip)
        Me.Controls.Add(Me.icacolors)
        Me.Controls.Add(Me.icaencryption)
        Me.Controls.Add(Me.icafullscreen)
        Me.Controls.Add(Me.icaalternate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linux_ICA"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents icastartmenutitel As System.Windows.Forms.TextBox
    Friend WithEvents icashowdesktop As System.Windows.Forms.CheckBox
    Friend WithEvents icashowstart As System.Windows.Forms.CheckBox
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
End Class
