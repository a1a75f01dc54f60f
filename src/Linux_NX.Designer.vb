<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linux_NX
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux_NX))
        Me.Label199 = New System.Windows.Forms.Label
        Me.nxdescription = New System.Windows.Forms.TextBox
        Me.nxhost = New System.Windows.Forms.TextBox
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.nxusername = New System.Windows.Forms.TextBox
        Me.nxping = New System.Windows.Forms.CheckBox
        Me.Label172 = New System.Windows.Forms.Label
        Me.nxautoconnect = New System.Windows.Forms.CheckBox
        Me.nxlocalcopy = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Label199
        '
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.Name = "Label199"
        '
        'nxdescription
        '
        resources.ApplyResources(Me.nxdescription, "nxdescription")
        Me.nxdescription.Name = "nxdescription"
        '
        'nxhost
        '
        resources.ApplyResources(Me.nxhost, "nxhost")
        Me.nxhost.Name = "nxhost"
        '
        'Label201
        '
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.Name = "Label201"
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.Name = "Label202"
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
        'nxusername
        '
        resources.ApplyResources(Me.nxusername, "nxusername")
        Me.nxusername.Name = "nxusername"
        '
        'nxping
        '
        resources.ApplyResources(Me.nxping, "nxping")
        Me.nxping.Name = "nxping"
        Me.nxping.UseVisualStyleBackColor = True
        '
        'Label172
        '
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.Name = "Label172"
        '
        'nxautoconnect
        '
        resources.ApplyResources(Me.nxautoconnect, "nxautoconnect")
        Me.nxautoconnect.Name = "nxautoconnect"
        Me.nxautoconnect.UseVisualStyleBackColor = True
        '
        'nxlocalcopy
        '
        resources.ApplyResources(Me.nxlocalcopy, "nxlocalcopy")
        Me.nxlocalcopy.Name = "nxlocalcopy"
        Me.nxlocalcopy.UseVisualStyleBackColor = True
        '
        'Linux_NX
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.nxping)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.nxautoconnect)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.nxlocalcopy)
        Me.Controls.Add(Me.nxusername)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label199)
        Me.Controls.Add(Me.nxdescription)
        Me.Controls.Add(Me.nxhost)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label202)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linux_NX"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents nxdescription As System.Windows.Forms.TextBox
    Friend WithEvents nxhost As System.Windows.Forms.TextBox
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents nxusername As System.Windows.Forms.TextBox
    Friend WithEvents nxping As System.Windows.Forms.CheckBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents nxautoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents nxlocalcopy As System.Windows.Forms.CheckBox
End Class
