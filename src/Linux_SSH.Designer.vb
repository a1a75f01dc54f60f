<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linux_SSH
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux_SSH))
        Me.Label1 = New System.Windows.Forms.Label
        Me.sshdescription = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.sshhost = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.sshusername = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.sshcommand = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.sshtype = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.sshfilename = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.sshicon = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.sshstartmenutitel = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.sshautoconnect = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.sshping = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.sshshowstart = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.sshshowdesktop = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.sshlocalcopy = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'sshdescription
        '
        resources.ApplyResources(Me.sshdescription, "sshdescription")
        Me.sshdescription.Name = "sshdescription"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'sshhost
        '
        resources.ApplyResources(Me.sshhost, "sshhost")
        Me.sshhost.Name = "sshhost"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'sshusername
        '
        resources.ApplyResources(Me.sshusername, "sshusername")
        Me.sshusername.Name = "sshusername"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'sshcommand
        '
        resources.ApplyResources(Me.sshcommand, "sshcommand")
        Me.sshcommand.Name = "sshcommand"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'sshtype
        '
        resources.ApplyResources(Me.sshtype, "sshtype")
        Me.sshtype.Name = "sshtype"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'sshfilename
        '
        resources.ApplyResources(Me.sshfilename, "sshfilename")
        Me.sshfilename.Name = "sshfilename"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'sshicon
        '
        resources.ApplyResources(Me.sshicon, "sshicon")
        Me.sshicon.Name = "sshicon"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'sshstartmenutitel
        '
        resources.ApplyResources(Me.sshstartmenutitel, "sshstartmenutitel")
        Me.sshstartmenutitel.Name = "sshstartmenutitel"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'sshautoconnect
        '
        resources.ApplyResources(Me.sshautoconnect, "sshautoconnect")
        Me.sshautoconnect.Name = "sshautoconnect"
        Me.sshautoconnect.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'sshping
        '
        resources.ApplyResources(Me.sshping, "sshping")
        Me.sshping.Name = "sshping"
        Me.sshping.UseVisualStyleBackColor = True
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'sshshowstart
        '
        resources.ApplyResources(Me.sshshowstart, "sshshowstart")
        Me.sshshowstart.Name = "sshshowstart"
        Me.sshshowstart.UseVisualStyleBackColor = True
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'sshshowdesktop
        '
        resources.ApplyResources(Me.sshshowdesktop, "sshshowdesktop")
        Me.sshshowdesktop.Name = "sshshowdesktop"
        Me.sshshowdesktop.UseVisualStyleBackColor = True
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'sshlocalcopy
        '
        resources.ApplyResources(Me.sshlocalcopy, "sshlocalcopy")
        Me.sshlocalcopy.Name = "sshlocalcopy"
        Me.sshlocalcopy.UseVisualStyleBackColor = True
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
        'Linux_SSH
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
        Me.Controls.Add(Me.sshcommand)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.sshtype)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.sshfilename)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.sshicon)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.sshstartmenutitel)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.sshautoconnect)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sshping)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.sshshowstart)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.sshshowdesktop)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.sshlocalcopy)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linux_SSH"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sshdescription As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sshhost As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sshusername As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sshcommand As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sshtype As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sshfilename As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sshicon As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sshstartmenutitel As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sshautoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sshping As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sshshowstart As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sshshowdesktop As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents sshlocalcopy As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
