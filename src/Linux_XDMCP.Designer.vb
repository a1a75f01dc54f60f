<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linux_XDMCP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux_XDMCP))
        Me.xdmcpautoconnect = New System.Windows.Forms.CheckBox()
        Me.Label617 = New System.Windows.Forms.Label()
        Me.xdmcpcolors = New System.Windows.Forms.ComboBox()
        Me.xdmcpicon = New System.Windows.Forms.TextBox()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.xdmcpprogram = New System.Windows.Forms.ComboBox()
        Me.xdmcpresolution = New System.Windows.Forms.ComboBox()
        Me.Label396 = New System.Windows.Forms.Label()
        Me.xdmcpbroadcast = New System.Windows.Forms.CheckBox()
        Me.xdmcpchooser = New System.Windows.Forms.CheckBox()
        Me.Label401 = New System.Windows.Forms.Label()
        Me.Label400 = New System.Windows.Forms.Label()
        Me.xdmcpping = New System.Windows.Forms.CheckBox()
        Me.Label360 = New System.Windows.Forms.Label()
        Me.xdmcpfullscreen = New System.Windows.Forms.CheckBox()
        Me.Label393 = New System.Windows.Forms.Label()
        Me.Label394 = New System.Windows.Forms.Label()
        Me.xdmcpreconnect = New System.Windows.Forms.TextBox()
        Me.Label395 = New System.Windows.Forms.Label()
        Me.xdmcplocalcopy = New System.Windows.Forms.CheckBox()
        Me.xdmcpdescription = New System.Windows.Forms.TextBox()
        Me.xdmcphost = New System.Windows.Forms.TextBox()
        Me.Label397 = New System.Windows.Forms.Label()
        Me.Label398 = New System.Windows.Forms.Label()
        Me.Label399 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.xdmcpstartmenutitel = New System.Windows.Forms.TextBox()
        Me.xdmcpshowdesktop = New System.Windows.Forms.CheckBox()
        Me.xdmcpshowstart = New System.Windows.Forms.CheckBox()
        Me.xdmcpindirect = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'xdmcpautoconnect
        '
        resources.ApplyResources(Me.xdmcpautoconnect, "xdmcpautoconnect")
        Me.xdmcpautoconnect.Name = "xdmcpautoconnect"
        Me.xdmcpautoconnect.UseVisualStyleBackColor = True
        '
        'Label617
        '
        resources.ApplyResources(Me.Label617, "Label617")
        Me.Label617.Name = "Label617"
        Me.ToolTip1.SetToolTip(Me.Label617, resources.GetString("Label617.ToolTip"))
        '
        'xdmcpcolors
        '
        Me.xdmcpcolors.FormattingEnabled = True
        Me.xdmcpcolors.Items.AddRange(New Object() {resources.GetString("xdmcpcolors.Items"), resources.GetString("xdmcpcolors.Items1"), resources.GetString("xdmcpcolors.Items2"), resources.GetString("xdmcpcolors.Items3")})
        resources.ApplyResources(Me.xdmcpcolors, "xdmcpcolors")
        Me.xdmcpcolors.Name = "xdmcpcolors"
        '
        'xdmcpicon
        '
        resources.ApplyResources(Me.xdmcpicon, "xdmcpicon")
        Me.xdmcpicon.Name = "xdmcpicon"
        '
        'Label207
        '
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.Name = "Label207"
        Me.ToolTip1.SetToolTip(Me.Label207, resources.GetString("Label207.ToolTip"))
        '
        'Label206
        '
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.Name = "Label206"
        Me.ToolTip1.SetToolTip(Me.Label206, resources.GetString("Label206.ToolTip"))
        '
        'xdmcpprogram
        '
        Me.xdmcpprogram.FormattingEnabled = True
        Me.xdmcpprogram.Items.AddRange(New Object() {resources.GetString("xdmcpprogram.Items"), resources.GetString("xdmcpprogram.Items1")})
        resources.ApplyResources(Me.xdmcpprogram, "xdmcpprogram")
        Me.xdmcpprogram.Name = "xdmcpprogram"
        '
        'xdmcpresolution
        '
        Me.xdmcpresolution.FormattingEnabled = True
        Me.xdmcpresolution.Items.AddRange(New Object() {resources.GetString("xdmcpresolution.Items"), resources.GetString("xdmcpresolution.Items1"), resources.GetString("xdmcpresolution.Items2"), resources.GetString("xdmcpresolution.Items3"), resources.GetString("xdmcpresolution.Items4"), resources.GetString("xdmcpresolution.Items5")})
        resources.ApplyResources(Me.xdmcpresolution, "xdmcpresolution")
        Me.xdmcpresolution.Name = "xdmcpresolution"
        '
        'Label396
        '
        resources.ApplyResources(Me.Label396, "Label396")
        Me.Label396.Name = "Label396"
        Me.ToolTip1.SetToolTip(Me.Label396, resources.GetString("Label396.ToolTip"))
        '
        'xdmcpbroadcast
        '
        resources.ApplyResources(Me.xdmcpbroadcast, "xdmcpbroadcast")
        Me.xdmcpbroadcast.Name = "xdmcpbroadcast"
        Me.xdmcpbroadcast.UseVisualStyleBackColor = True
        '
        'xdmcpchooser
        '
        resources.ApplyResources(Me.xdmcpchooser, "xdmcpchooser")
        Me.xdmcpchooser.Name = "xdmcpchooser"
        Me.xdmcpchooser.UseVisualStyleBackColor = True
        '
        'Label401
        '
        resources.ApplyResources(Me.Label401, "Label401")
        Me.Label401.Name = "Label401"
        Me.ToolTip1.SetToolTip(Me.Label401, resources.GetString("Label401.ToolTip"))
        '
        'Label400
        '
        resources.ApplyResources(Me.Label400, "Label400")
        Me.Label400.Name = "Label400"
        Me.ToolTip1.SetToolTip(Me.Label400, resources.GetString("Label400.ToolTip"))
        '
        'xdmcpping
        '
        resources.ApplyResources(Me.xdmcpping, "xdmcpping")
        Me.xdmcpping.Name = "xdmcpping"
        Me.xdmcpping.UseVisualStyleBackColor = True
        '
        'Label360
        '
        resources.ApplyResources(Me.Label360, "Label360")
        Me.Label360.Name = "Label360"
        Me.ToolTip1.SetToolTip(Me.Label360, resources.GetString("Label360.ToolTip"))
        '
        'xdmcpfullscreen
        '
        resources.ApplyResources(Me.xdmcpfullscreen, "xdmcpfullscreen")
        Me.xdmcpfullscreen.Name = "xdmcpfullscreen"
        Me.xdmcpfullscreen.UseVisualStyleBackColor = True
        '
        'Label393
        '
        resources.ApplyResources(Me.Label393, "Label393")
        Me.Label393.Name = "Label393"
        Me.ToolTip1.SetToolTip(Me.Label393, resources.GetString("Label393.ToolTip"))
        '
        'Label394
        '
        resources.ApplyResources(Me.Label394, "Label394")
        Me.Label394.Name = "Label394"
        Me.ToolTip1.SetToolTip(Me.Label394, resources.GetString("Label394.ToolTip"))
        '
        'xdmcpreconnect
        '
        resources.ApplyResources(Me.xdmcpreconnect, "xdmcpreconnect")
        Me.xdmcpreconnect.Name = "xdmcpreconnect"
        '
        'Label395
        '
        resources.ApplyResources(Me.Label395, "Label395")
        Me.Label395.Name = "Label395"
        Me.ToolTip1.SetToolTip(Me.Label395, resources.GetString("Label395.ToolTip"))
        '
        'xdmcplocalcopy
        '
        resources.ApplyResources(Me.xdmcplocalcopy, "xdmcplocalcopy")
        Me.xdmcplocalcopy.Name = "xdmcplocalcopy"
        Me.xdmcplocalcopy.UseVisualStyleBackColor = True
        '
        'xdmcpdescription
        '
        resources.ApplyResources(Me.xdmcpdescription, "xdmcpdescription")
        Me.xdmcpdescription.Name = "xdmcpdescription"
        '
        'xdmcphost
        '
        resources.ApplyResources(Me.xdmcphost, "xdmcphost")
        Me.xdmcphost.Name = "xdmcphost"
        '
        'Label397
        '
        resources.ApplyResources(Me.Label397, "Label397")
        Me.Label397.Name = "Label397"
        Me.ToolTip1.SetToolTip(Me.Label397, resources.GetString("Label397.ToolTip"))
        '
        'Label398
        '
        resources.ApplyResources(Me.Label398, "Label398")
        Me.Label398.Name = "Label398"
        Me.ToolTip1.SetToolTip(Me.Label398, resources.GetString("Label398.ToolTip"))
        '
        'Label399
        '
        resources.ApplyResources(Me.Label399, "Label399")
        Me.Label399.Name = "Label399"
        Me.ToolTip1.SetToolTip(Me.Label399, resources.GetString("Label399.ToolTip"))
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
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
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'xdmcpstartmenutitel
        '
        resources.ApplyResources(Me.xdmcpstartmenutitel, "xdmcpstartmenutitel")
        Me.xdmcpstartmenutitel.Name = "xdmcpstartmenutitel"
        '
        'xdmcpshowdesktop
        '
        resources.ApplyResources(Me.xdmcpshowdesktop, "xdmcpshowdesktop")
        Me.xdmcpshowdesktop.Name = "xdmcpshowdesktop"
        Me.xdmcpshowdesktop.UseVisualStyleBackColor = True
        '
        'xdmcpshowstart
        '
        resources.ApplyResources(Me.xdmcpshowstart, "xdmcpshowstart")
        Me.xdmcpshowstart.Name = "xdmcpshowstart"
        Me.xdmcpshowstart.UseVisualStyleBackColor = True
        '
        'xdmcpindirect
        '
        resources.ApplyResources(Me.xdmcpindirect, "xdmcpindirect")
        Me.xdmcpindirect.Name = "xdmcpindirect"
        Me.xdmcpindirect.UseVisualStyleBackColor = True
        '
        'Linux_XDMCP
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.xdmcpindirect)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.xdmcpstartmenutitel)
        Me.Controls.Add(Me.xdmcpshowdesktop)
        Me.Controls.Add(Me.xdmcpshowstart)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.xdmcpautoconnect)
        Me.Controls.Add(Me.Label617)
        Me.Controls.Add(Me.xdmcpcolors)
        Me.Controls.Add(Me.xdmcpicon)
        Me.Controls.Add(Me.Label207)
        Me.Controls.Add(Me.Label206)
        Me.Controls.Add(Me.xdmcpprogram)
        Me.Controls.Add(Me.xdmcpresolution)
        Me.Controls.Add(Me.Label396)
        Me.Controls.Add(Me.xdmcpbroadcast)
        Me.Controls.Add(Me.xdmcpchooser)
        Me.Controls.Add(Me.Label401)
        Me.Controls.Add(Me.Label400)
        Me.Controls.Add(Me.xdmcpping)
        Me.Controls.Add(Me.Label360)
        Me.Controls.Add(Me.xdmcpfullscreen)
        Me.Controls.Add(Me.Label393)
        Me.Controls.Add(Me.Label394)
        Me.Controls.Add(Me.xdmcpreconnect)
        Me.Controls.Add(Me.Label395)
        Me.Controls.Add(Me.xdmcplocalcopy)
        Me.Controls.Add(Me.xdmcpdescription)
        Me.Controls.Add(Me.xdmcphost)
        Me.Controls.Add(Me.Label397)
        Me.Controls.Add(Me.Label398)
        Me.Controls.Add(Me.Label399)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linux_XDMCP"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents xdmcpautoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents Label617 As System.Windows.Forms.Label
    Friend WithEvents xdmcpcolors As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents xdmcpprogram As System.Windows.Forms.ComboBox
    Friend WithEvents xdmcpresolution As System.Windows.Forms.ComboBox
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents xdmcpbroadcast As System.Windows.Forms.CheckBox
    Friend WithEvents xdmcpchooser As System.Windows.Forms.CheckBox
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents xdmcpicon As System.Windows.Forms.TextBox
    Friend WithEvents xdmcpping As System.Windows.Forms.CheckBox
    Friend WithEvents Label360 As System.Windows.Forms.Label
    Friend WithEvents xdmcpfullscreen As System.Windows.Forms.CheckBox
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents xdmcpreconnect As System.Windows.Forms.TextBox
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents xdmcplocalcopy As System.Windows.Forms.CheckBox
    Friend WithEvents xdmcpdescription As System.Windows.Forms.TextBox
    Friend WithEvents xdmcphost As System.Windows.Forms.TextBox
    Friend WithEvents Label397 As System.Windows.Forms.Label
    Friend WithEvents Label398 As System.Windows.Forms.Label
    Friend WithEvents Label399 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents xdmcpstartmenutitel As System.Windows.Forms.TextBox
    Friend WithEvents xdmcpshowdesktop As System.Windows.Forms.CheckBox
    Friend WithEvents xdmcpshowstart As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents xdmcpindirect As System.Windows.Forms.CheckBox
End Class
