<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Linuxv7_SSH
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linuxv7_SSH))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sshdescription = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sshhost = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sshusername = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sshdusername = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sshcommand = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.sshtype = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sshfilename = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.sshicon = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sshreconnect = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sshstartmenutitel = New System.Windows.Forms.TextBox()
        Me.sshautoconnect = New System.Windows.Forms.CheckBox()
        Me.sshping = New System.Windows.Forms.CheckBox()
        Me.sshshowstart = New System.Windows.Forms.CheckBox()
        Me.sshshowdesktop = New System.Windows.Forms.CheckBox()
        Me.sshlocalcopy = New System.Windows.Forms.CheckBox()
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
        'sshdescription
        '
        resources.ApplyResources(Me.sshdescription, "sshdescription")
        Me.sshdescription.Name = "sshdescription"
        Me.ToolTip1.SetToolTip(Me.sshdescription, resources.GetString("sshdescription.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'sshhost
        '
        resources.ApplyResources(Me.sshhost, "sshhost")
        Me.sshhost.Name = "sshhost"
        Me.ToolTip1.SetToolTip(Me.sshhost, resources.GetString("sshhost.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'sshusername
        '
        resources.ApplyResources(Me.sshusername, "sshusername")
        Me.sshusername.Name = "sshusername"
        Me.ToolTip1.SetToolTip(Me.sshusername, resources.GetString("sshusername.ToolTip"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'sshdusername
        '
        resources.ApplyResources(Me.sshdusername, "sshdusername")
        Me.sshdusername.Name = "sshdusername"
        Me.ToolTip1.SetToolTip(Me.sshdusername, resources.GetString("sshdusername.ToolTip"))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'sshcommand
        '
        resources.ApplyResources(Me.sshcommand, "sshcommand")
        Me.sshcommand.Name = "sshcommand"
        Me.ToolTip1.SetToolTip(Me.sshcommand, resources.GetString("sshcommand.ToolTip"))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'sshtype
        '
        resources.ApplyResources(Me.sshtype, "sshtype")
        Me.sshtype.Name = "sshtype"
        Me.ToolTip1.SetToolTip(Me.sshtype, resources.GetString("sshtype.ToolTip"))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'sshfilename
        '
        resources.ApplyResources(Me.sshfilename, "sshfilename")
        Me.sshfilename.Name = "sshfilename"
        Me.ToolTip1.SetToolTip(Me.sshfilename, resources.GetString("sshfilename.ToolTip"))
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'sshicon
        '
        resources.ApplyResources(Me.sshicon, "sshicon")
        Me.sshicon.Name = "sshicon"
        Me.ToolTip1.SetToolTip(Me.sshicon, resources.GetString("sshicon.ToolTip"))
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'sshreconnect
        '
        resources.ApplyResources(Me.sshreconnect, "sshreconnect")
        Me.sshreconnect.Name = "sshreconnect"
        Me.ToolTip1.SetToolTip(Me.sshreconnect, resources.GetString("sshreconnect.ToolTip"))
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        '
        'sshstartmenutitel
        '
        resources.ApplyResources(Me.sshstartmenutitel, "sshstartmenutitel")
        Me.sshstartmenutitel.Name = "sshstartmenutitel"
        Me.ToolTip1.SetToolTip(Me.sshstartmenutitel, resources.GetString("sshstartmenutitel.ToolTip"))
        '
        'sshautoconnect
        '
        resources.ApplyResources(Me.sshautoconnect, "sshautoconnect")
        Me.sshautoconnect.Name = "sshautoconnect"
        Me.ToolTip1.SetToolTip(Me.sshautoconnect, resources.GetString("sshautoconnect.ToolTip"))
        Me.sshautoconnect.UseVisualStyleBackColor = True
        '
        'sshping
        '
        resources.ApplyResources(Me.sshping, "sshping")
        Me.sshping.Name = "sshping"
        Me.ToolTip1.SetToolTip(Me.sshping, resources.GetString("sshping.ToolTip"))
        Me.sshping.UseVisualStyleBackColor = True
        '
        'sshshowstart
        '
        resources.ApplyResources(Me.sshshowstart, "sshshowstart")
        Me.sshshowstart.Name = "sshshowstart"
        Me.ToolTip1.SetToolTip(Me.sshshowstart, resources.GetString("sshshowstart.ToolTip"))
        Me.sshshowstart.UseVisualStyleBackColor = True
        '
        'sshshowdesktop
        '
        resources.ApplyResources(Me.sshshowdesktop, "sshshowdesktop")
        Me.sshshowdesktop.Name = "sshshowdesktop"
        Me.ToolTip1.SetToolTip(Me.sshshowdesktop, resources.GetString("sshshowdesktop.ToolTip"))
        Me.sshshowdesktop.UseVisualStyleBackColor = True
        '
        'sshlocalcopy
        '
        resources.ApplyResources(Me.sshlocalcopy, "sshlocalcopy")
        Me.sshlocalcopy.Name = "sshlocalcopy"
        Me.ToolTip1.SetToolTip(Me.sshlocalcopy, resources.GetString("sshlocalcopy.ToolTip"))
        Me.sshlocalcopy.UseVisualStyleBackColor = True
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
        'Linuxv7_SSH
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sshdescription)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sshhost)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sshusername)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sshdusername)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sshcommand)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sshtype)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.sshfilename)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.sshicon)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.sshreconnect)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sshstartmenutitel)
        Me.Controls.Add(Me.sshautoconnect)
        Me.Controls.Add(Me.sshping)
        Me.Controls.Add(Me.sshshowstart)
        Me.Controls.Add(Me.sshshowdesktop)
        Me.Controls.Add(Me.sshlocalcopy)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linuxv7_SSH"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sshdescription As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sshhost As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sshusername As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sshdusername As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sshcommand As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sshtype As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sshfilename As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sshicon As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sshreconnect As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sshstartmenutitel As System.Windows.Forms.TextBox
    Friend WithEvents sshautoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents sshping As System.Windows.Forms.CheckBox
    Friend WithEvents sshshowstart As System.Windows.Forms.CheckBox
    Friend WithEvents sshshowdesktop As System.Windows.Forms.CheckBox
    Friend WithEvents sshlocalcopy As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
