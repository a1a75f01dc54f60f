<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linuxv7_VDM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linuxv7_VDM))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.vdmfullscreen = New System.Windows.Forms.CheckBox
        Me.vdmping = New System.Windows.Forms.CheckBox
        Me.vdmautoconnect = New System.Windows.Forms.CheckBox
        Me.vdmpassword = New System.Windows.Forms.TextBox
        Me.vdmlocalcopy = New System.Windows.Forms.CheckBox
        Me.vdmdescription = New System.Windows.Forms.TextBox
        Me.vdmhost = New System.Windows.Forms.TextBox
        Me.vdmdomain = New System.Windows.Forms.TextBox
        Me.vdmusername = New System.Windows.Forms.TextBox
        Me.vdmusessl = New System.Windows.Forms.CheckBox
        Me.vdminteractive = New System.Windows.Forms.CheckBox
        Me.vdmdesksize = New System.Windows.Forms.ComboBox
        Me.vdmallmonitors = New System.Windows.Forms.CheckBox
        Me.vdmdesktop = New System.Windows.Forms.TextBox
        Me.vdmport = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Label172
        '
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.Name = "Label172"
        Me.ToolTip1.SetToolTip(Me.Label172, resources.GetString("Label172.ToolTip"))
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
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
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
        'vdmfullscreen
        '
        resources.ApplyResources(Me.vdmfullscreen, "vdmfullscreen")
        Me.vdmfullscreen.Name = "vdmfullscreen"
        Me.ToolTip1.SetToolTip(Me.vdmfullscreen, resources.GetString("vdmfullscreen.ToolTip"))
        Me.vdmfullscreen.UseVisualStyleBackColor = True
        '
        'vdmping
        '
        resources.ApplyResources(Me.vdmping, "vdmping")
        Me.vdmping.Name = "vdmping"
        Me.ToolTip1.SetToolTip(Me.vdmping, resources.GetString("vdmping.ToolTip"))
        Me.vdmping.UseVisualStyleBackColor = True
        '
        'vdmautoconnect
        '
        resources.ApplyResources(Me.vdmautoconnect, "vdmautoconnect")
        Me.vdmautoconnect.Name = "vdmautoconnect"
        Me.ToolTip1.SetToolTip(Me.vdmautoconnect, resources.GetString("vdmautoconnect.ToolTip"))
        Me.vdmautoconnect.UseVisualStyleBackColor = True
        '
        'vdmpassword
        '
        resources.ApplyResources(Me.vdmpassword, "vdmpassword")
        Me.vdmpassword.Name = "vdmpassword"
        Me.ToolTip1.SetToolTip(Me.vdmpassword, resources.GetString("vdmpassword.ToolTip"))
        '
        'vdmlocalcopy
        '
        resources.ApplyResources(Me.vdmlocalcopy, "vdmlocalcopy")
        Me.vdmlocalcopy.Name = "vdmlocalcopy"
        Me.ToolTip1.SetToolTip(Me.vdmlocalcopy, resources.GetString("vdmlocalcopy.ToolTip"))
        Me.vdmlocalcopy.UseVisualStyleBackColor = True
        '
        'vdmdescription
        '
        resources.ApplyResources(Me.vdmdescription, "vdmdescription")
        Me.vdmdescription.Name = "vdmdescription"
        Me.ToolTip1.SetToolTip(Me.vdmdescription, resources.GetString("vdmdescription.ToolTip"))
        '
        'vdmhost
        '
        resources.ApplyResources(Me.vdmhost, "vdmhost")
        Me.vdmhost.Name = "vdmhost"
        Me.ToolTip1.SetToolTip(Me.vdmhost, resources.GetString("vdmhost.ToolTip"))
        '
        'vdmdomain
        '
        resources.ApplyResources(Me.vdmdomain, "vdmdomain")
        Me.vdmdomain.Name = "vdmdomain"
        Me.ToolTip1.SetToolTip(Me.vdmdomain, resources.GetString("vdmdomain.ToolTip"))
        '
        'vdmusername
        '
        resources.ApplyResources(Me.vdmusername, "vdmusername")
        Me.vdmusername.Name = "vdmusername"
        Me.ToolTip1.SetToolTip(Me.vdmusername, resources.GetString("vdmusername.ToolTip"))
        '
        'vdmusessl
        '
        resources.ApplyResources(Me.vdmusessl, "vdmusessl")
        Me.vdmusessl.Name = "vdmusessl"
        Me.ToolTip1.SetToolTip(Me.vdmusessl, resources.GetString("vdmusessl.ToolTip"))
        Me.vdmusessl.UseVisualStyleBackColor = True
        '
        'vdminteractive
        '
        resources.ApplyResources(Me.vdminteractive, "vdminteractive")
        Me.vdminteractive.Name = "vdminteractive"
        Me.ToolTip1.SetToolTip(Me.vdminteractive, resources.GetString("vdminteractive.ToolTip"))
        Me.vdminteractive.UseVisualStyleBackColor = True
        '
        'vdmdesksize
        '
        resources.ApplyResources(Me.vdmdesksize, "vdmdesksize")
        Me.vdmdesksize.FormattingEnabled = True
        Me.vdmdesksize.Items.AddRange(New Object() {resources.GetString("vdmdesksize.Items"), resources.GetString("vdmdesksize.Items1"), resources.GetString("vdmdesksize.Items2"), resources.GetString("vdmdesksize.Items3")})
        Me.vdmdesksize.Name = "vdmdesksize"
        Me.ToolTip1.SetToolTip(Me.vdmdesksize, resources.GetString("vdmdesksize.ToolTip"))
        '
        'vdmallmonitors
        '
        resources.ApplyResources(Me.vdmallmonitors, "vdmallmonitors")
        Me.vdmallmonitors.Name = "vdmallmonitors"
        Me.ToolTip1.SetToolTip(Me.vdmallmonitors, resources.GetString("vdmallmonitors.ToolTip"))
        Me.vdmallmonitors.UseVisualStyleBackColor = True
        '
        'vdmdesktop
        '
        resources.ApplyResources(Me.vdmdesktop, "vdmdesktop")
        Me.vdmdesktop.Name = "vdmdesktop"
        Me.ToolTip1.SetToolTip(Me.vdmdesktop, resources.GetString("vdmdesktop.ToolTip"))
        '
        'vdmport
        '
        resources.ApplyResources(Me.vdmport, "vdmport")
        Me.vdmport.Name = "vdmport"
        Me.ToolTip1.SetToolTip(Me.vdmport, resources.GetString("vdmport.ToolTip"))
        '
        'Linuxv7_VDM
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.vdmport)
        Me.Controls.Add(Me.vdmdesktop)
        Me.Controls.Add(Me.vdmallmonitors)
        Me.Controls.Add(Me.vdmdesksize)
        Me.Controls.Add(Me.vdminteractive)
        Me.Controls.Add(Me.vdmusessl)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.vdmusername)
        Me.Controls.Add(Me.vdmdomain)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.vdmfullscreen)
        Me.Controls.Add(Me.vdmping)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.vdmautoconnect)
        Me.Controls.Add(Me.Label173)
        Me.Controls.Add(Me.Label177)
        Me.Controls.Add(Me.vdmpassword)
        Me.Controls.Add(Me.Label178)
        Me.Controls.Add(Me.vdmlocalcopy)
        Me.Controls.Add(Me.Label199)
        Me.Controls.Add(Me.vdmdescription)
        Me.Controls.Add(Me.vdmhost)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label202)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linuxv7_VDM"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents vdmfullscreen As System.Windows.Forms.CheckBox
    Friend WithEvents vdmping As System.Windows.Forms.CheckBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents vdmautoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents vdmpassword As System.Windows.Forms.TextBox
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents vdmlocalcopy As System.Windows.Forms.CheckBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents vdmdescription As System.Windows.Forms.TextBox
    Friend WithEvents vdmhost As System.Windows.Forms.TextBox
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents vdmdomain As System.Windows.Forms.TextBox
    Friend WithEvents vdmusername As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents vdmusessl As System.Windows.Forms.CheckBox
    Friend WithEvents vdminteractive As System.Windows.Forms.CheckBox
    Friend WithEvents vdmdesksize As System.Windows.Forms.ComboBox
    Friend WithEvents vdmallmonitors As System.Windows.Forms.CheckBox
    Friend WithEvents vdmdesktop As System.Windows.Forms.TextBox
    Friend WithEvents vdmport As System.Windows.Forms.TextBox
End Class
