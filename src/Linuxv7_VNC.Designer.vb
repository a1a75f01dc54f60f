<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Linuxv7_VNC
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linuxv7_VNC))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.vncfullscreen = New System.Windows.Forms.CheckBox()
        Me.vncping = New System.Windows.Forms.CheckBox()
        Me.vncautoconnect = New System.Windows.Forms.CheckBox()
        Me.vncpassword = New System.Windows.Forms.TextBox()
        Me.vnclocalcopy = New System.Windows.Forms.CheckBox()
        Me.vnccolors = New System.Windows.Forms.ComboBox()
        Me.vncdescription = New System.Windows.Forms.TextBox()
        Me.vnchost = New System.Windows.Forms.TextBox()
        Me.vncdisplay = New System.Windows.Forms.NumericUpDown()
        CType(Me.vncdisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label173
        '
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.Name = "Label173"
        Me.ToolTip1.SetToolTip(Me.Label173, resources.GetString("Label173.ToolTip"))
        '
        'Label177
        '
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.Name = "Label177"
        Me.ToolTip1.SetToolTip(Me.Label177, resources.GetString("Label177.ToolTip"))
        '
        'Label172
        '
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.Name = "Label172"
        Me.ToolTip1.SetToolTip(Me.Label172, resources.GetString("Label172.ToolTip"))
        '
        'Label178
        '
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.Name = "Label178"
        Me.ToolTip1.SetToolTip(Me.Label178, resources.GetString("Label178.ToolTip"))
        '
        'Label199
        '
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.Name = "Label199"
        Me.ToolTip1.SetToolTip(Me.Label199, resources.GetString("Label199.ToolTip"))
        '
        'Label200
        '
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.Name = "Label200"
        Me.ToolTip1.SetToolTip(Me.Label200, resources.GetString("Label200.ToolTip"))
        '
        'Label201
        '
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.Name = "Label201"
        Me.ToolTip1.SetToolTip(Me.Label201, resources.GetString("Label201.ToolTip"))
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.Name = "Label202"
        Me.ToolTip1.SetToolTip(Me.Label202, resources.GetString("Label202.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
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
        'vncfullscreen
        '
        resources.ApplyResources(Me.vncfullscreen, "vncfullscreen")
        Me.vncfullscreen.Name = "vncfullscreen"
        Me.ToolTip1.SetToolTip(Me.vncfullscreen, resources.GetString("vncfullscreen.ToolTip"))
        Me.vncfullscreen.UseVisualStyleBackColor = True
        '
        'vncping
        '
        resources.ApplyResources(Me.vncping, "vncping")
        Me.vncping.Name = "vncping"
        Me.ToolTip1.SetToolTip(Me.vncping, resources.GetString("vncping.ToolTip"))
        Me.vncping.UseVisualStyleBackColor = True
        '
        'vncautoconnect
        '
        resources.ApplyResources(Me.vncautoconnect, "vncautoconnect")
        Me.vncautoconnect.Name = "vncautoconnect"
        Me.ToolTip1.SetToolTip(Me.vncautoconnect, resources.GetString("vncautoconnect.ToolTip"))
        Me.vncautoconnect.UseVisualStyleBackColor = True
        '
        'vncpassword
        '
        resources.ApplyResources(Me.vncpassword, "vncpassword")
        Me.vncpassword.Name = "vncpassword"
        Me.ToolTip1.SetToolTip(Me.vncpassword, resources.GetString("vncpassword.ToolTip"))
        '
        'vnclocalcopy
        '
        resources.ApplyResources(Me.vnclocalcopy, "vnclocalcopy")
        Me.vnclocalcopy.Name = "vnclocalcopy"
        Me.ToolTip1.SetToolTip(Me.vnclocalcopy, resources.GetString("vnclocalcopy.ToolTip"))
        Me.vnclocalcopy.UseVisualStyleBackColor = True
        '
        'vnccolors
        '
        resources.ApplyResources(Me.vnccolors, "vnccolors")
        Me.vnccolors.FormattingEnabled = True
        Me.vnccolors.Items.AddRange(New Object() {resources.GetString("vnccolors.Items"), resources.GetString("vnccolors.Items1"), resources.GetString("vnccolors.Items2"), resources.GetString("vnccolors.Items3")})
        Me.vnccolors.Name = "vnccolors"
        Me.ToolTip1.SetToolTip(Me.vnccolors, resources.GetString("vnccolors.ToolTip"))
        '
        'vncdescription
        '
        resources.ApplyResources(Me.vncdescription, "vncdescription")
        Me.vncdescription.Name = "vncdescription"
        Me.ToolTip1.SetToolTip(Me.vncdescription, resources.GetString("vncdescription.ToolTip"))
        '
        'vnchost
        '
        resources.ApplyResources(Me.vnchost, "vnchost")
        Me.vnchost.Name = "vnchost"
        Me.ToolTip1.SetToolTip(Me.vnchost, resources.GetString("vnchost.ToolTip"))
        '
        'vncdisplay
        '
        resources.ApplyResources(Me.vncdisplay, "vncdisplay")
        Me.vncdisplay.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.vncdisplay.Name = "vncdisplay"
        Me.ToolTip1.SetToolTip(Me.vncdisplay, resources.GetString("vncdisplay.ToolTip"))
        '
        'Linuxv7_VNC
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.vncdisplay)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.vncfullscreen)
        Me.Controls.Add(Me.vncping)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.vncautoconnect)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.vncpassword)
        Me.Controls.Add(Me.Label178)
        Me.Controls.Add(Me.vnclocalcopy)
        Me.Controls.Add(Me.vnccolors)
        Me.Controls.Add(Me.Label199)
        Me.Controls.Add(Me.vncdescription)
        Me.Controls.Add(Me.vnchost)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label202)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linuxv7_VNC"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        CType(Me.vncdisplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents vncfullscreen As System.Windows.Forms.CheckBox
    Friend WithEvents vncping As System.Windows.Forms.CheckBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents vncautoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents vncpassword As System.Windows.Forms.TextBox
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents vnclocalcopy As System.Windows.Forms.CheckBox
    Friend WithEvents vnccolors As System.Windows.Forms.ComboBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents vncdescription As System.Windows.Forms.TextBox
    Friend WithEvents vnchost As System.Windows.Forms.TextBox
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents vncdisplay As System.Windows.Forms.NumericUpDown
End Class
