<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linux_Firefox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux_Firefox))
        Me.ffmode = New System.Windows.Forms.ComboBox()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.ffautoconnect = New System.Windows.Forms.CheckBox()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.fficon = New System.Windows.Forms.TextBox()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.fflocalcopy = New System.Windows.Forms.CheckBox()
        Me.ffresolution = New System.Windows.Forms.ComboBox()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.ffbrowserprefsurl = New System.Windows.Forms.TextBox()
        Me.ffdescription = New System.Windows.Forms.TextBox()
        Me.ffurl = New System.Windows.Forms.TextBox()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ffstartmenutitel = New System.Windows.Forms.TextBox()
        Me.ffshowdesktop = New System.Windows.Forms.CheckBox()
        Me.ffshowstart = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'ffmode
        '
        resources.ApplyResources(Me.ffmode, "ffmode")
        Me.ffmode.FormattingEnabled = True
        Me.ffmode.Items.AddRange(New Object() {resources.GetString("ffmode.Items"), resources.GetString("ffmode.Items1")})
        Me.ffmode.Name = "ffmode"
        Me.ToolTip1.SetToolTip(Me.ffmode, resources.GetString("ffmode.ToolTip"))
        '
        'Label308
        '
        resources.ApplyResources(Me.Label308, "Label308")
        Me.Label308.Name = "Label308"
        Me.ToolTip1.SetToolTip(Me.Label308, resources.GetString("Label308.ToolTip"))
        '
        'ffautoconnect
        '
        resources.ApplyResources(Me.ffautoconnect, "ffautoconnect")
        Me.ffautoconnect.Name = "ffautoconnect"
        Me.ToolTip1.SetToolTip(Me.ffautoconnect, resources.GetString("ffautoconnect.ToolTip"))
        Me.ffautoconnect.UseVisualStyleBackColor = True
        '
        'Label309
        '
        resources.ApplyResources(Me.Label309, "Label309")
        Me.Label309.Name = "Label309"
        Me.ToolTip1.SetToolTip(Me.Label309, resources.GetString("Label309.ToolTip"))
        '
        'Label310
        '
        resources.ApplyResources(Me.Label310, "Label310")
        Me.Label310.Name = "Label310"
        Me.ToolTip1.SetToolTip(Me.Label310, resources.GetString("Label310.ToolTip"))
        '
        'fficon
        '
        resources.ApplyResources(Me.fficon, "fficon")
        Me.fficon.Name = "fficon"
        Me.ToolTip1.SetToolTip(Me.fficon, resources.GetString("fficon.ToolTip"))
        '
        'Label311
        '
        resources.ApplyResources(Me.Label311, "Label311")
        Me.Label311.Name = "Label311"
        Me.ToolTip1.SetToolTip(Me.Label311, resources.GetString("Label311.ToolTip"))
        '
        'fflocalcopy
        '
        resources.ApplyResources(Me.fflocalcopy, "fflocalcopy")
        Me.fflocalcopy.Name = "fflocalcopy"
        Me.ToolTip1.SetToolTip(Me.fflocalcopy, resources.GetString("fflocalcopy.ToolTip"))
        Me.fflocalcopy.UseVisualStyleBackColor = True
        '
        'ffresolution
        '
        resources.ApplyResources(Me.ffresolution, "ffresolution")
        Me.ffresolution.FormattingEnabled = True
        Me.ffresolution.Items.AddRange(New Object() {resources.GetString("ffresolution.Items"), resources.GetString("ffresolution.Items1"), resources.GetString("ffresolution.Items2"), resources.GetString("ffresolution.Items3"), resources.GetString("ffresolution.Items4"), resources.GetString("ffresolution.Items5")})
        Me.ffresolution.Name = "ffresolution"
        Me.ToolTip1.SetToolTip(Me.ffresolution, resources.GetString("ffresolution.ToolTip"))
        '
        'Label312
        '
        resources.ApplyResources(Me.Label312, "Label312")
        Me.Label312.Name = "Label312"
        Me.ToolTip1.SetToolTip(Me.Label312, resources.GetString("Label312.ToolTip"))
        '
        'ffbrowserprefsurl
        '
        resources.ApplyResources(Me.ffbrowserprefsurl, "ffbrowserprefsurl")
        Me.ffbrowserprefsurl.Name = "ffbrowserprefsurl"
        Me.ToolTip1.SetToolTip(Me.ffbrowserprefsurl, resources.GetString("ffbrowserprefsurl.ToolTip"))
        '
        'ffdescription
        '
        resources.ApplyResources(Me.ffdescription, "ffdescription")
        Me.ffdescription.Name = "ffdescription"
        Me.ToolTip1.SetToolTip(Me.ffdescription, resources.GetString("ffdescription.ToolTip"))
        '
        'ffurl
        '
        resources.ApplyResources(Me.ffurl, "ffurl")
        Me.ffurl.Name = "ffurl"
        Me.ToolTip1.SetToolTip(Me.ffurl, resources.GetString("ffurl.ToolTip"))
        '
        'Label313
        '
        resources.ApplyResources(Me.Label313, "Label313")
        Me.Label313.Name = "Label313"
        Me.ToolTip1.SetToolTip(Me.Label313, resources.GetString("Label313.ToolTip"))
        '
        'Label314
        '
        resources.ApplyResources(Me.Label314, "Label314")
        Me.Label314.Name = "Label314"
        Me.ToolTip1.SetToolTip(Me.Label314, resources.GetString("Label314.ToolTip"))
        '
        'Label315
        '
        resources.ApplyResources(Me.Label315, "Label315")
        Me.Label315.Name = "Label315"
        Me.ToolTip1.SetToolTip(Me.Label315, resources.GetString("Label315.ToolTip"))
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
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip1.InitialDelay = 500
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
        'ffstartmenutitel
        '
        resources.ApplyResources(Me.ffstartmenutitel, "ffstartmenutitel")
        Me.ffstartmenutitel.Name = "ffstartmenutitel"
        Me.ToolTip1.SetToolTip(Me.ffstartmenutitel, resources.GetString("ffstartmenutitel.ToolTip"))
        '
        'ffshowdesktop
        '
        resources.ApplyResources(Me.ffshowdesktop, "ffshowdesktop")
        Me.ffshowdesktop.Name = "ffshowdesktop"
        Me.ToolTip1.SetToolTip(Me.ffshowdesktop, resources.GetString("ffshowdesktop.ToolTip"))
        Me.ffshowdesktop.UseVisualStyleBackColor = True
        '
        'ffshowstart
        '
        resources.ApplyResources(Me.ffshowstart, "ffshowstart")
        Me.ffshowstart.Name = "ffshowstart"
        Me.ToolTip1.SetToolTip(Me.ffshowstart, resources.GetString("ffshowstart.ToolTip"))
        Me.ffshowstart.UseVisualStyleBackColor = True
        '
        'Linux_Firefox
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ffstartmenutitel)
        Me.Controls.Add(Me.ffshowdesktop)
        Me.Controls.Add(Me.ffshowstart)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ffmode)
        Me.Controls.Add(Me.Label308)
        Me.Controls.Add(Me.ffautoconnect)
        Me.Controls.Add(Me.Label309)
        Me.Controls.Add(Me.Label310)
        Me.Controls.Add(Me.fficon)
        Me.Controls.Add(Me.Label311)
        Me.Controls.Add(Me.fflocalcopy)
        Me.Controls.Add(Me.ffresolution)
        Me.Controls.Add(Me.Label312)
        Me.Controls.Add(Me.ffbrowserprefsurl)
        Me.Controls.Add(Me.ffdescription)
        Me.Controls.Add(Me.ffurl)
        Me.Controls.Add(Me.Label313)
        Me.Controls.Add(Me.Label314)
        Me.Controls.Add(Me.Label315)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linux_Firefox"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ffmode As System.Windows.Forms.ComboBox
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents ffautoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents fficon As System.Windows.Forms.TextBox
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents fflocalcopy As System.Windows.Forms.CheckBox
    Friend WithEvents ffresolution As System.Windows.Forms.ComboBox
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents ffbrowserprefsurl As System.Windows.Forms.TextBox
    Friend WithEvents ffdescription As System.Windows.Forms.TextBox
    Friend WithEvents ffurl As System.Windows.Forms.TextBox
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ffstartmenutitel As System.Windows.Forms.TextBox
    Friend WithEvents ffshowdesktop As System.Windows.Forms.CheckBox
    Friend WithEvents ffshowstart As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
