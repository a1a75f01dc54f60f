<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linux_TEC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux_TEC))
        Me.button = New System.Windows.Forms.CheckBox()
        Me.status = New System.Windows.Forms.CheckBox()
        Me.toolbar = New System.Windows.Forms.CheckBox()
        Me.menubar = New System.Windows.Forms.CheckBox()
        Me.icons = New System.Windows.Forms.TextBox()
        Me.port = New System.Windows.Forms.ComboBox()
        Me.echo = New System.Windows.Forms.CheckBox()
        Me.phone = New System.Windows.Forms.TextBox()
        Me.resolution = New System.Windows.Forms.ComboBox()
        Me.terminalname = New System.Windows.Forms.TextBox()
        Me.terminaltype = New System.Windows.Forms.ComboBox()
        Me.reconnect = New System.Windows.Forms.TextBox()
        Me.ping = New System.Windows.Forms.CheckBox()
        Me.filename = New System.Windows.Forms.TextBox()
        Me.Command = New System.Windows.Forms.TextBox()
        Me.autoconnect = New System.Windows.Forms.CheckBox()
        Me.filepath = New System.Windows.Forms.TextBox()
        Me.localcopy = New System.Windows.Forms.CheckBox()
        Me.Description = New System.Windows.Forms.TextBox()
        Me.Host = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.Label321 = New System.Windows.Forms.Label()
        Me.Label358 = New System.Windows.Forms.Label()
        Me.Label381 = New System.Windows.Forms.Label()
        Me.tecstartmenutitel = New System.Windows.Forms.TextBox()
        Me.tecshowdesktop = New System.Windows.Forms.CheckBox()
        Me.tecshowstart = New System.Windows.Forms.CheckBox()
        Me.Scriptname = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'button
        '
        resources.ApplyResources(Me.button, "button")
        Me.button.Name = "button"
        Me.button.UseVisualStyleBackColor = True
        '
        'status
        '
        resources.ApplyResources(Me.status, "status")
        Me.status.Name = "status"
        Me.status.UseVisualStyleBackColor = True
        '
        'toolbar
        '
        resources.ApplyResources(Me.toolbar, "toolbar")
        Me.toolbar.Name = "toolbar"
        Me.toolbar.UseVisualStyleBackColor = True
        '
        'menubar
        '
        resources.ApplyResources(Me.menubar, "menubar")
        Me.menubar.Name = "menubar"
        Me.menubar.UseVisualStyleBackColor = True
        '
        'icons
        '
        resources.ApplyResources(Me.icons, "icons")
        Me.icons.Name = "icons"
        '
        'port
        '
        Me.port.FormattingEnabled = True
        Me.port.Items.AddRange(New Object() {resources.GetString("port.Items"), resources.GetString("port.Items1")})
        resources.ApplyResources(Me.port, "port")
        Me.port.Name = "port"
        '
        'echo
        '
        resources.ApplyResources(Me.echo, "echo")
        Me.echo.Name = "echo"
        Me.echo.UseVisualStyleBackColor = True
        '
        'phone
        '
        resources.ApplyResources(Me.phone, "phone")
        Me.phone.Name = "phone"
        '
        'resolution
        '
        Me.resolution.FormattingEnabled = True
        Me.resolution.Items.AddRange(New Object() {resources.GetString("resolution.Items"), resources.GetString("resolution.Items1"), resources.GetString("resolution.Items2"), resources.GetString("resolution.Items3"), resources.GetString("resolution.Items4"), resources.GetString("resolution.Items5")})
        resources.ApplyResources(Me.resolution, "resolution")
        Me.resolution.Name = "resolution"
        '
        'terminalname
        '
        resources.ApplyResources(Me.terminalname, "terminalname")
        Me.terminalname.Name = "terminalname"
        '
        'terminaltype
        '
        Me.terminaltype.FormattingEnabled = True
        Me.terminaltype.Items.AddRange(New Object() {resources.GetString("terminaltype.Items"), resources.GetString("terminaltype.Items1"), resources.GetString("terminaltype.Items2"), resources.GetString("terminaltype.Items3"), resources.GetString("terminaltype.Items4"), resources.GetString("terminaltype.Items5"), resources.GetString("terminaltype.Items6"), resources.GetString("terminaltype.Items7"), resources.GetString("terminaltype.Items8"), resources.GetString("terminaltype.Items9"), resources.GetString("terminaltype.Items10"), resources.GetString("terminaltype.Items11"), resources.GetString("terminaltype.Items12"), resources.GetString("terminaltype.Items13"), resources.GetString("terminaltype.Items14"), resources.GetString("terminaltype.Items15"), resources.GetString("terminaltype.Items16"), resources.GetString("terminaltype.Items17"), resources.GetString("terminaltype.Items18"), resources.GetString("terminaltype.Items19"), resources.GetString("terminaltype.Items20"), resources.GetString("terminaltype.Items21"), resources.GetString("terminaltype.Items22"), resources.GetString("terminaltype.Items23"), resources.GetString("terminaltype.Items24"), resources.GetString("terminaltype.Items25"), resources.GetString("terminaltype.Items26"), resources.GetString("terminaltype.Items27"), resources.GetString("terminaltype.Items28"), resources.GetString("terminaltype.Items29"), resources.GetString("terminaltype.Items30"), resources.GetString("terminaltype.Items31"), resources.GetString("terminaltype.Items32"), resources.GetString("terminaltype.Items33"), resources.GetString("terminaltype.Items34"), resources.GetString("terminaltype.Items35"), resources.GetString("terminaltype.Items36"), resources.GetString("terminaltype.Items37"), resources.GetString("terminaltype.Items38"), resources.GetString("terminaltype.Items39"), resources.GetString("terminaltype.Items40"), resources.GetString("terminaltype.Items41"), resources.GetString("terminaltype.Items42"), resources.GetString("terminaltype.Items43"), resources.GetString("terminaltype.Items44"), resources.GetString("terminaltype.Items45"), resources.GetString("terminaltype.Items46"), resources.GetString("terminaltype.Items47"), resources.GetString("terminaltype.Items48"), resources.GetString("terminaltype.Items49"), resources.GetString("terminaltype.Items50"), resources.GetString("terminaltype.Items51"), resources.GetString("terminaltype.Items52"), resources.GetString("terminaltype.Items53"), resources.GetString("terminaltype.Items54"), resources.GetString("terminaltype.Items55"), resources.GetString("terminaltype.Items56"), resources.GetString("terminaltype.Items57")})
        resources.ApplyResources(Me.terminaltype, "terminaltype")
        Me.terminaltype.Name = "terminaltype"
        '
        'reconnect
        '
        resources.ApplyResources(Me.reconnect, "reconnect")
        Me.reconnect.Name = "reconnect"
        '
        'ping
        '
        resources.ApplyResources(Me.ping, "ping")
        Me.ping.Name = "ping"
        Me.ping.UseVisualStyleBackColor = True
        '
        'filename
        '
        resources.ApplyResources(Me.filename, "filename")
        Me.filename.Name = "filename"
        '
        'Command
        '
        resources.ApplyResources(Me.Command, "Command")
        Me.Command.Name = "Command"
        '
        'autoconnect
        '
        resources.ApplyResources(Me.autoconnect, "autoconnect")
        Me.autoconnect.Name = "autoconnect"
        Me.autoconnect.UseVisualStyleBackColor = True
        '
        'filepath
        '
        resources.ApplyResources(Me.filepath, "filepath")
        Me.filepath.Name = "filepath"
        '
        'localcopy
        '
        resources.ApplyResources(Me.localcopy, "localcopy")
        Me.localcopy.Name = "localcopy"
        Me.localcopy.UseVisualStyleBackColor = True
        '
        'Description
        '
        resources.ApplyResources(Me.Description, "Description")
        Me.Description.Name = "Description"
        '
        'Host
        '
        resources.ApplyResources(Me.Host, "Host")
        Me.Host.Name = "Host"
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
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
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
        'Label171
        '
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.Name = "Label171"
        Me.ToolTip1.SetToolTip(Me.Label171, resources.GetString("Label171.ToolTip"))
        '
        'Label170
        '
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.Name = "Label170"
        Me.ToolTip1.SetToolTip(Me.Label170, resources.GetString("Label170.ToolTip"))
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.Name = "Label149"
        Me.ToolTip1.SetToolTip(Me.Label149, resources.GetString("Label149.ToolTip"))
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.Name = "Label141"
        Me.ToolTip1.SetToolTip(Me.Label141, resources.GetString("Label141.ToolTip"))
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.Name = "Label129"
        Me.ToolTip1.SetToolTip(Me.Label129, resources.GetString("Label129.ToolTip"))
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.Name = "Label128"
        Me.ToolTip1.SetToolTip(Me.Label128, resources.GetString("Label128.ToolTip"))
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.Name = "Label127"
        Me.ToolTip1.SetToolTip(Me.Label127, resources.GetString("Label127.ToolTip"))
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.Name = "Label126"
        Me.ToolTip1.SetToolTip(Me.Label126, resources.GetString("Label126.ToolTip"))
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        Me.ToolTip1.SetToolTip(Me.Label43, resources.GetString("Label43.ToolTip"))
        '
        'Label316
        '
        resources.ApplyResources(Me.Label316, "Label316")
        Me.Label316.Name = "Label316"
        Me.ToolTip1.SetToolTip(Me.Label316, resources.GetString("Label316.ToolTip"))
        '
        'Label317
        '
        resources.ApplyResources(Me.Label317, "Label317")
        Me.Label317.Name = "Label317"
        Me.ToolTip1.SetToolTip(Me.Label317, resources.GetString("Label317.ToolTip"))
        '
        'Label318
        '
        resources.ApplyResources(Me.Label318, "Label318")
        Me.Label318.Name = "Label318"
        Me.ToolTip1.SetToolTip(Me.Label318, resources.GetString("Label318.ToolTip"))
        '
        'Label319
        '
        resources.ApplyResources(Me.Label319, "Label319")
        Me.Label319.Name = "Label319"
        Me.ToolTip1.SetToolTip(Me.Label319, resources.GetString("Label319.ToolTip"))
        '
        'Label320
        '
        resources.ApplyResources(Me.Label320, "Label320")
        Me.Label320.Name = "Label320"
        Me.ToolTip1.SetToolTip(Me.Label320, resources.GetString("Label320.ToolTip"))
        '
        'Label321
        '
        resources.ApplyResources(Me.Label321, "Label321")
        Me.Label321.Name = "Label321"
        Me.ToolTip1.SetToolTip(Me.Label321, resources.GetString("Label321.ToolTip"))
        '
        'Label358
        '
        resources.ApplyResources(Me.Label358, "Label358")
        Me.Label358.Name = "Label358"
        Me.ToolTip1.SetToolTip(Me.Label358, resources.GetString("Label358.ToolTip"))
        '
        'Label381
        '
        resources.ApplyResources(Me.Label381, "Label381")
        Me.Label381.Name = "Label381"
        Me.ToolTip1.SetToolTip(Me.Label381, resources.GetString("Label381.ToolTip"))
        '
        'tecstartmenutitel
        '
        resources.ApplyResources(Me.tecstartmenutitel, "tecstartmenutitel")
        Me.tecstartmenutitel.Name = "tecstartmenutitel"
        '
        'tecshowdesktop
        '
        resources.ApplyResources(Me.tecshowdesktop, "tecshowdesktop")
        Me.tecshowdesktop.Name = "tecshowdesktop"
        Me.tecshowdesktop.UseVisualStyleBackColor = True
        '
        'tecshowstart
        '
        resources.ApplyResources(Me.tecshowstart, "tecshowstart")
        Me.tecshowstart.Name = "tecshowstart"
        Me.tecshowstart.UseVisualStyleBackColor = True
        '
        'Scriptname
        '
        resources.ApplyResources(Me.Scriptname, "Scriptname")
        Me.Scriptname.Name = "Scriptname"
        '
        'Linux_TEC
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label316)
        Me.Controls.Add(Me.Label317)
        Me.Controls.Add(Me.Label318)
        Me.Controls.Add(Me.Label319)
        Me.Controls.Add(Me.Label320)
        Me.Controls.Add(Me.Label321)
        Me.Controls.Add(Me.Label358)
        Me.Controls.Add(Me.Label381)
        Me.Controls.Add(Me.Scriptname)
        Me.Controls.Add(Me.tecstartmenutitel)
        Me.Controls.Add(Me.tecshowdesktop)
        Me.Controls.Add(Me.tecshowstart)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.button)
        Me.Controls.Add(Me.status)
        Me.Controls.Add(Me.toolbar)
        Me.Controls.Add(Me.menubar)
        Me.Controls.Add(Me.icons)
        Me.Controls.Add(Me.port)
        Me.Controls.Add(Me.echo)
        Me.Controls.Add(Me.phone)
        Me.Controls.Add(Me.resolution)
        Me.Controls.Add(Me.terminalname)
        Me.Controls.Add(Me.terminaltype)
        Me.Controls.Add(Me.reconnect)
        Me.Controls.Add(Me.ping)
        Me.Controls.Add(Me.filename)
        Me.Controls.Add(Me.Command)
        Me.Controls.Add(Me.autoconnect)
        Me.Controls.Add(Me.filepath)
        Me.Controls.Add(Me.localcopy)
        Me.Controls.Add(Me.Description)
        Me.Controls.Add(Me.Host)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linux_TEC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents button As System.Windows.Forms.CheckBox
    Friend WithEvents status As System.Windows.Forms.CheckBox
    Friend WithEvents toolbar As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox128 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents port As System.Windows.Forms.ComboBox
    Friend WithEvents echo As System.Windows.Forms.CheckBox
    Friend WithEvents phone As System.Windows.Forms.TextBox
    Friend WithEvents resolution As System.Windows.Forms.ComboBox
    Friend WithEvents terminalname As System.Windows.Forms.TextBox
    Friend WithEvents terminaltype As System.Windows.Forms.ComboBox
    Friend WithEvents reconnect As System.Windows.Forms.TextBox
    Friend WithEvents ping As System.Windows.Forms.CheckBox
    Friend WithEvents filename As System.Windows.Forms.TextBox
    Friend WithEvents Command As System.Windows.Forms.TextBox
    Friend WithEvents autoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents filepath As System.Windows.Forms.TextBox
    Friend WithEvents localcopy As System.Windows.Forms.CheckBox
    Friend WithEvents Description As System.Windows.Forms.TextBox
    Friend WithEvents Host As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents menubar As System.Windows.Forms.CheckBox
    Friend WithEvents icons As System.Windows.Forms.TextBox
    Friend WithEvents tecstartmenutitel As System.Windows.Forms.TextBox
    Friend WithEvents tecshowdesktop As System.Windows.Forms.CheckBox
    Friend WithEvents tecshowstart As System.Windows.Forms.CheckBox
    Friend WithEvents Scriptname As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents Label358 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
End Class
