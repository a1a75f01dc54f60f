<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Linuxv7_Custom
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linuxv7_Custom))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.customdescription = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.customcommand = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.customreconnectseconds = New System.Windows.Forms.TextBox()
        Me.customreconnect = New System.Windows.Forms.CheckBox()
        Me.customautoconnect = New System.Windows.Forms.CheckBox()
        Me.customuseterminal = New System.Windows.Forms.CheckBox()
        Me.customlocalcopy = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'customdescription
        '
        resources.ApplyResources(Me.customdescription, "customdescription")
        Me.customdescription.Name = "customdescription"
        Me.ToolTip1.SetToolTip(Me.customdescription, resources.GetString("customdescription.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'customcommand
        '
        resources.ApplyResources(Me.customcommand, "customcommand")
        Me.customcommand.Name = "customcommand"
        Me.ToolTip1.SetToolTip(Me.customcommand, resources.GetString("customcommand.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'customreconnectseconds
        '
        resources.ApplyResources(Me.customreconnectseconds, "customreconnectseconds")
        Me.customreconnectseconds.Name = "customreconnectseconds"
        Me.ToolTip1.SetToolTip(Me.customreconnectseconds, resources.GetString("customreconnectseconds.ToolTip"))
        '
        'customreconnect
        '
        resources.ApplyResources(Me.customreconnect, "customreconnect")
        Me.customreconnect.Name = "customreconnect"
        Me.ToolTip1.SetToolTip(Me.customreconnect, resources.GetString("customreconnect.ToolTip"))
        Me.customreconnect.UseVisualStyleBackColor = True
        '
        'customautoconnect
        '
        resources.ApplyResources(Me.customautoconnect, "customautoconnect")
        Me.customautoconnect.Name = "customautoconnect"
        Me.ToolTip1.SetToolTip(Me.customautoconnect, resources.GetString("customautoconnect.ToolTip"))
        Me.customautoconnect.UseVisualStyleBackColor = True
        '
        'customuseterminal
        '
        resources.ApplyResources(Me.customuseterminal, "customuseterminal")
        Me.customuseterminal.Name = "customuseterminal"
        Me.ToolTip1.SetToolTip(Me.customuseterminal, resources.GetString("customuseterminal.ToolTip"))
        Me.customuseterminal.UseVisualStyleBackColor = True
        '
        'customlocalcopy
        '
        resources.ApplyResources(Me.customlocalcopy, "customlocalcopy")
        Me.customlocalcopy.Name = "customlocalcopy"
        Me.ToolTip1.SetToolTip(Me.customlocalcopy, resources.GetString("customlocalcopy.ToolTip"))
        Me.customlocalcopy.UseVisualStyleBackColor = True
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
        'Linuxv7_Custom
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.customdescription)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.customcommand)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.customreconnectseconds)
        Me.Controls.Add(Me.customreconnect)
        Me.Controls.Add(Me.customautoconnect)
        Me.Controls.Add(Me.customuseterminal)
        Me.Controls.Add(Me.customlocalcopy)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linuxv7_Custom"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents customdescription As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents customcommand As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents customreconnectseconds As System.Windows.Forms.TextBox
    Friend WithEvents customreconnect As System.Windows.Forms.CheckBox
    Friend WithEvents customautoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents customuseterminal As System.Windows.Forms.CheckBox
    Friend WithEvents customlocalcopy As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
