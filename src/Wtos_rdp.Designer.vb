<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WTOS_RDP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WTOS_RDP))
        Me.Label214 = New System.Windows.Forms.Label
        Me.Console = New System.Windows.Forms.CheckBox
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.unmapserial = New System.Windows.Forms.CheckBox
        Me.unmapprinter = New System.Windows.Forms.CheckBox
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Bandwidth = New System.Windows.Forms.CheckBox
        Me.Reducer = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label401 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label325 = New System.Windows.Forms.Label
        Me.Label327 = New System.Windows.Forms.Label
        Me.Label328 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.theme = New System.Windows.Forms.CheckBox
        Me.animation = New System.Windows.Forms.CheckBox
        Me.content = New System.Windows.Forms.CheckBox
        Me.wallpaper = New System.Windows.Forms.CheckBox
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label322 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.Label324 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Fontsmoothing = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.rdpunmapclip = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.smartcard = New System.Windows.Forms.CheckBox
        Me.mapusbdev = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.General = New System.Windows.Forms.TabPage
        Me.rdplogonbox = New System.Windows.Forms.CheckBox
        Me.keepalive = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.encpass = New System.Windows.Forms.CheckBox
        Me.encuser = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Directory = New System.Windows.Forms.TextBox
        Me.Domain = New System.Windows.Forms.TextBox
        Me.localcopy = New System.Windows.Forms.CheckBox
        Me.Password = New System.Windows.Forms.TextBox
        Me.Username = New System.Windows.Forms.TextBox
        Me.Resolution = New System.Windows.Forms.ComboBox
        Me.Autoconnect = New System.Windows.Forms.TextBox
        Me.Icons = New System.Windows.Forms.TextBox
        Me.Command = New System.Windows.Forms.TextBox
        Me.Reconnect = New System.Windows.Forms.TextBox
        Me.Description = New System.Windows.Forms.TextBox
        Me.Host = New System.Windows.Forms.TextBox
        Me.Colors = New System.Windows.Forms.ComboBox
        Me.Fullscreen = New System.Windows.Forms.CheckBox
        Me.Options = New System.Windows.Forms.TabPage
        Me.rdpaudiorec = New System.Windows.Forms.CheckBox
        Me.rdpaudioquality = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.rdpcheetah = New System.Windows.Forms.CheckBox
        Me.rdpmouseqtimer = New System.Windows.Forms.NumericUpDown
        Me.rdpdisablesound = New System.Windows.Forms.ComboBox
        Me.RDPUnmapUSB = New System.Windows.Forms.CheckBox
        Me.unisession = New System.Windows.Forms.CheckBox
        Me.TabControl1.SuspendLayout()
        Me.General.SuspendLayout()
        Me.Options.SuspendLayout()
        CType(Me.rdpmouseqtimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label214
        '
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.Name = "Label214"
        Me.ToolTip1.SetToolTip(Me.Label214, resources.GetString("Label214.ToolTip"))
        '
        'Console
        '
        resources.ApplyResources(Me.Console, "Console")
        Me.Console.Name = "Console"
        Me.Console.UseVisualStyleBackColor = True
        '
        'Label209
        '
        resources.ApplyResources(Me.Label209, "Label209")
        Me.Label209.Name = "Label209"
        Me.ToolTip1.SetToolTip(Me.Label209, resources.GetString("Label209.ToolTip"))
        '
        'Label210
        '
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.Name = "Label210"
        Me.ToolTip1.SetToolTip(Me.Label210, resources.GetString("Label210.ToolTip"))
        '
        'unmapserial
        '
        resources.ApplyResources(Me.unmapserial, "unmapserial")
        Me.unmapserial.Name = "unmapserial"
        Me.unmapserial.UseVisualStyleBackColor = True
        '
        'unmapprinter
        '
        resources.ApplyResources(Me.unmapprinter, "unmapprinter")
        Me.unmapprinter.Name = "unmapprinter"
        Me.unmapprinter.UseVisualStyleBackColor = True
        '
        'Label215
        '
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.Name = "Label215"
        Me.ToolTip1.SetToolTip(Me.Label215, resources.GetString("Label215.ToolTip"))
        '
        'Label216
        '
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.Name = "Label216"
        Me.ToolTip1.SetToolTip(Me.Label216, resources.GetString("Label216.ToolTip"))
        '
        'Bandwidth
        '
        resources.ApplyResources(Me.Bandwidth, "Bandwidth")
        Me.Bandwidth.Name = "Bandwidth"
        Me.Bandwidth.UseVisualStyleBackColor = True
        '
        'Reducer
        '
        resources.ApplyResources(Me.Reducer, "Reducer")
        Me.Reducer.Name = "Reducer"
        Me.Reducer.UseVisualStyleBackColor = True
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
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Label401
        '
        resources.ApplyResources(Me.Label401, "Label401")
        Me.Label401.Name = "Label401"
        Me.ToolTip1.SetToolTip(Me.Label401, resources.GetString("Label401.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'Label213
        '
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.Name = "Label213"
        Me.ToolTip1.SetToolTip(Me.Label213, resources.GetString("Label213.ToolTip"))
        '
        'Label218
        '
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.Name = "Label218"
        Me.ToolTip1.SetToolTip(Me.Label218, resources.GetString("Label218.ToolTip"))
        '
        'Label219
        '
        resources.ApplyResources(Me.Label219, "Label219")
        Me.Label219.Name = "Label219"
        Me.ToolTip1.SetToolTip(Me.Label219, resources.GetString("Label219.ToolTip"))
        '
        'Label220
        '
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.Name = "Label220"
        Me.ToolTip1.SetToolTip(Me.Label220, resources.GetString("Label220.ToolTip"))
        '
        'Label325
        '
        resources.ApplyResources(Me.Label325, "Label325")
        Me.Label325.Name = "Label325"
        Me.ToolTip1.SetToolTip(Me.Label325, resources.GetString("Label325.ToolTip"))
        '
        'Label327
        '
        resources.ApplyResources(Me.Label327, "Label327")
        Me.Label327.Name = "Label327"
        Me.ToolTip1.SetToolTip(Me.Label327, resources.GetString("Label327.ToolTip"))
        '
        'Label328
        '
        resources.ApplyResources(Me.Label328, "Label328")
        Me.Label328.Name = "Label328"
        Me.ToolTip1.SetToolTip(Me.Label328, resources.GetString("Label328.ToolTip"))
        '
        'Label330
        '
        resources.ApplyResources(Me.Label330, "Label330")
        Me.Label330.Name = "Label330"
        Me.ToolTip1.SetToolTip(Me.Label330, resources.GetString("Label330.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'theme
        '
        resources.ApplyResources(Me.theme, "theme")
        Me.theme.Name = "theme"
        Me.ToolTip1.SetToolTip(Me.theme, resources.GetString("theme.ToolTip"))
        Me.theme.UseVisualStyleBackColor = True
        '
        'animation
        '
        resources.ApplyResources(Me.animation, "animation")
        Me.animation.Name = "animation"
        Me.ToolTip1.SetToolTip(Me.animation, resources.GetString("animation.ToolTip"))
        Me.animation.UseVisualStyleBackColor = True
        '
        'content
        '
        resources.ApplyResources(Me.content, "content")
        Me.content.Name = "content"
        Me.ToolTip1.SetToolTip(Me.content, resources.GetString("content.ToolTip"))
        Me.content.UseVisualStyleBackColor = True
        '
        'wallpaper
        '
        resources.ApplyResources(Me.wallpaper, "wallpaper")
        Me.wallpaper.Name = "wallpaper"
        Me.ToolTip1.SetToolTip(Me.wallpaper, resources.GetString("wallpaper.ToolTip"))
        Me.wallpaper.UseVisualStyleBackColor = True
        '
        'Label212
        '
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.Name = "Label212"
        Me.ToolTip1.SetToolTip(Me.Label212, resources.GetString("Label212.ToolTip"))
        '
        'Label211
        '
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.Name = "Label211"
        Me.ToolTip1.SetToolTip(Me.Label211, resources.GetString("Label211.ToolTip"))
        '
        'Label217
        '
        resources.ApplyResources(Me.Label217, "Label217")
        Me.Label217.Name = "Label217"
        Me.ToolTip1.SetToolTip(Me.Label217, resources.GetString("Label217.ToolTip"))
        '
        'Label221
        '
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.Name = "Label221"
        Me.ToolTip1.SetToolTip(Me.Label221, resources.GetString("Label221.ToolTip"))
        '
        'Label322
        '
        resources.ApplyResources(Me.Label322, "Label322")
        Me.Label322.Name = "Label322"
        Me.ToolTip1.SetToolTip(Me.Label322, resources.GetString("Label322.ToolTip"))
        '
        'Label323
        '
        resources.ApplyResources(Me.Label323, "Label323")
        Me.Label323.Name = "Label323"
        Me.ToolTip1.SetToolTip(Me.Label323, resources.GetString("Label323.ToolTip"))
        '
        'Label324
        '
        resources.ApplyResources(Me.Label324, "Label324")
        Me.Label324.Name = "Label324"
        Me.ToolTip1.SetToolTip(Me.Label324, resources.GetString("Label324.ToolTip"))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'Fontsmoothing
        '
        resources.ApplyResources(Me.Fontsmoothing, "Fontsmoothing")
        Me.Fontsmoothing.Name = "Fontsmoothing"
        Me.ToolTip1.SetToolTip(Me.Fontsmoothing, resources.GetString("Fontsmoothing.ToolTip"))
        Me.Fontsmoothing.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'rdpunmapclip
        '
        resources.ApplyResources(Me.rdpunmapclip, "rdpunmapclip")
        Me.rdpunmapclip.Name = "rdpunmapclip"
        Me.ToolTip1.SetToolTip(Me.rdpunmapclip, resources.GetString("rdpunmapclip.ToolTip"))
        Me.rdpunmapclip.UseVisualStyleBackColor = True
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        '
        'smartcard
        '
        resources.ApplyResources(Me.smartcard, "smartcard")
        Me.smartcard.Name = "smartcard"
        Me.smartcard.UseVisualStyleBackColor = True
        '
        'mapusbdev
        '
        resources.ApplyResources(Me.mapusbdev, "mapusbdev")
        Me.mapusbdev.Name = "mapusbdev"
        Me.mapusbdev.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.Options)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'General
        '
        Me.General.Controls.Add(Me.rdplogonbox)
        Me.General.Controls.Add(Me.Label11)
        Me.General.Controls.Add(Me.keepalive)
        Me.General.Controls.Add(Me.Label8)
        Me.General.Controls.Add(Me.Label6)
        Me.General.Controls.Add(Me.encpass)
        Me.General.Controls.Add(Me.encuser)
        Me.General.Controls.Add(Me.Label5)
        Me.General.Controls.Add(Me.Label4)
        Me.General.Controls.Add(Me.Label211)
        Me.General.Controls.Add(Me.Directory)
        Me.General.Controls.Add(Me.Label217)
        Me.General.Controls.Add(Me.Domain)
        Me.General.Controls.Add(Me.localcopy)
        Me.General.Controls.Add(Me.Label221)
        Me.General.Controls.Add(Me.Password)
        Me.General.Controls.Add(Me.Username)
        Me.General.Controls.Add(Me.Resolution)
        Me.General.Controls.Add(Me.Label322)
        Me.General.Controls.Add(Me.Label323)
        Me.General.Controls.Add(Me.Label324)
        Me.General.Controls.Add(Me.Label213)
        Me.General.Controls.Add(Me.Autoconnect)
        Me.General.Controls.Add(Me.Label218)
        Me.General.Controls.Add(Me.Icons)
        Me.General.Controls.Add(Me.Command)
        Me.General.Controls.Add(Me.Label219)
        Me.General.Controls.Add(Me.Label220)
        Me.General.Controls.Add(Me.Reconnect)
        Me.General.Controls.Add(Me.Description)
        Me.General.Controls.Add(Me.Host)
        Me.General.Controls.Add(Me.Colors)
        Me.General.Controls.Add(Me.Fullscreen)
        Me.General.Controls.Add(Me.Label325)
        Me.General.Controls.Add(Me.Label327)
        Me.General.Controls.Add(Me.Label328)
        Me.General.Controls.Add(Me.Label330)
        resources.ApplyResources(Me.General, "General")
        Me.General.Name = "General"
        Me.General.UseVisualStyleBackColor = True
        '
        'rdplogonbox
        '
        resources.ApplyResources(Me.rdplogonbox, "rdplogonbox")
        Me.rdplogonbox.Name = "rdplogonbox"
        Me.rdplogonbox.UseVisualStyleBackColor = True
        '
        'keepalive
        '
        resources.ApplyResources(Me.keepalive, "keepalive")
        Me.keepalive.Name = "keepalive"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Transparent
        Me.Label6.Name = "Label6"
        '
        'encpass
        '
        resources.ApplyResources(Me.encpass, "encpass")
        Me.encpass.Name = "encpass"
        Me.encpass.UseVisualStyleBackColor = True
        '
        'encuser
        '
        resources.ApplyResources(Me.encuser, "encuser")
        Me.encuser.Name = "encuser"
        Me.encuser.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Directory
        '
        resources.ApplyResources(Me.Directory, "Directory")
        Me.Directory.Name = "Directory"
        '
        'Domain
        '
        resources.ApplyResources(Me.Domain, "Domain")
        Me.Domain.Name = "Domain"
        '
        'localcopy
        '
        resources.ApplyResources(Me.localcopy, "localcopy")
        Me.localcopy.Name = "localcopy"
        Me.localcopy.UseVisualStyleBackColor = True
        '
        'Password
        '
        resources.ApplyResources(Me.Password, "Password")
        Me.Password.Name = "Password"
        '
        'Username
        '
        resources.ApplyResources(Me.Username, "Username")
        Me.Username.Name = "Username"
        '
        'Resolution
        '
        Me.Resolution.FormattingEnabled = True
        Me.Resolution.Items.AddRange(New Object() {resources.GetString("Resolution.Items"), resources.GetString("Resolution.Items1"), resources.GetString("Resolution.Items2"), resources.GetString("Resolution.Items3"), resources.GetString("Resolution.Items4"), resources.GetString("Resolution.Items5"), resources.GetString("Resolution.Items6"), resources.GetString("Resolution.Items7"), resources.GetString("Resolution.Items8"), resources.GetString("Resolution.Items9"), resources.GetString("Resolution.Items10"), resources.GetString("Resolution.Items11"), resources.GetString("Resolution.Items12")})
        resources.ApplyResources(Me.Resolution, "Resolution")
        Me.Resolution.Name = "Resolution"
        '
        'Autoconnect
        '
        resources.ApplyResources(Me.Autoconnect, "Autoconnect")
        Me.Autoconnect.Name = "Autoconnect"
        '
        'Icons
        '
        resources.ApplyResources(Me.Icons, "Icons")
        Me.Icons.Name = "Icons"
        '
        'Command
        '
        resources.ApplyResources(Me.Command, "Command")
        Me.Command.Name = "Command"
        '
        'Reconnect
        '
        resources.ApplyResources(Me.Reconnect, "Reconnect")
        Me.Reconnect.Name = "Reconnect"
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
        'Colors
        '
        Me.Colors.FormattingEnabled = True
        Me.Colors.Items.AddRange(New Object() {resources.GetString("Colors.Items"), resources.GetString("Colors.Items1"), resources.GetString("Colors.Items2"), resources.GetString("Colors.Items3"), resources.GetString("Colors.Items4"), resources.GetString("Colors.Items5")})
        resources.ApplyResources(Me.Colors, "Colors")
        Me.Colors.Name = "Colors"
        '
        'Fullscreen
        '
        resources.ApplyResources(Me.Fullscreen, "Fullscreen")
        Me.Fullscreen.Name = "Fullscreen"
        Me.Fullscreen.UseVisualStyleBackColor = True
        '
        'Options
        '
        Me.Options.Controls.Add(Me.rdpaudiorec)
        Me.Options.Controls.Add(Me.Label14)
        Me.Options.Controls.Add(Me.rdpaudioquality)
        Me.Options.Controls.Add(Me.Label13)
        Me.Options.Controls.Add(Me.rdpunmapclip)
        Me.Options.Controls.Add(Me.Label12)
        Me.Options.Controls.Add(Me.rdpcheetah)
        Me.Options.Controls.Add(Me.Label10)
        Me.Options.Controls.Add(Me.rdpmouseqtimer)
        Me.Options.Controls.Add(Me.Label9)
        Me.Options.Controls.Add(Me.rdpdisablesound)
        Me.Options.Controls.Add(Me.Fontsmoothing)
        Me.Options.Controls.Add(Me.RDPUnmapUSB)
        Me.Options.Controls.Add(Me.Label7)
        Me.Options.Controls.Add(Me.unisession)
        Me.Options.Controls.Add(Me.Label2)
        Me.Options.Controls.Add(Me.Label214)
        Me.Options.Controls.Add(Me.Console)
        Me.Options.Controls.Add(Me.Label3)
        Me.Options.Controls.Add(Me.Label209)
        Me.Options.Controls.Add(Me.mapusbdev)
        Me.Options.Controls.Add(Me.Label210)
        Me.Options.Controls.Add(Me.theme)
        Me.Options.Controls.Add(Me.Label1)
        Me.Options.Controls.Add(Me.animation)
        Me.Options.Controls.Add(Me.smartcard)
        Me.Options.Controls.Add(Me.content)
        Me.Options.Controls.Add(Me.Label401)
        Me.Options.Controls.Add(Me.wallpaper)
        Me.Options.Controls.Add(Me.Label212)
        Me.Options.Controls.Add(Me.Label216)
        Me.Options.Controls.Add(Me.Label215)
        Me.Options.Controls.Add(Me.Bandwidth)
        Me.Options.Controls.Add(Me.unmapprinter)
        Me.Options.Controls.Add(Me.Reducer)
        Me.Options.Controls.Add(Me.unmapserial)
        resources.ApplyResources(Me.Options, "Options")
        Me.Options.Name = "Options"
        Me.Options.UseVisualStyleBackColor = True
        '
        'rdpaudiorec
        '
        resources.ApplyResources(Me.rdpaudiorec, "rdpaudiorec")
        Me.rdpaudiorec.Name = "rdpaudiorec"
        Me.rdpaudiorec.UseVisualStyleBackColor = True
        '
        'rdpaudioquality
        '
        Me.rdpaudioquality.FormattingEnabled = True
        Me.rdpaudioquality.Items.AddRange(New Object() {resources.GetString("rdpaudioquality.Items"), resources.GetString("rdpaudioquality.Items1"), resources.GetString("rdpaudioquality.Items2")})
        resources.ApplyResources(Me.rdpaudioquality, "rdpaudioquality")
        Me.rdpaudioquality.Name = "rdpaudioquality"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'rdpcheetah
        '
        resources.ApplyResources(Me.rdpcheetah, "rdpcheetah")
        Me.rdpcheetah.Name = "rdpcheetah"
        Me.rdpcheetah.UseVisualStyleBackColor = True
        '
        'rdpmouseqtimer
        '
        resources.ApplyResources(Me.rdpmouseqtimer, "rdpmouseqtimer")
        Me.rdpmouseqtimer.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.rdpmouseqtimer.Name = "rdpmouseqtimer"
        '
        'rdpdisablesound
        '
        Me.rdpdisablesound.FormattingEnabled = True
        Me.rdpdisablesound.Items.AddRange(New Object() {resources.GetString("rdpdisablesound.Items"), resources.GetString("rdpdisablesound.Items1"), resources.GetString("rdpdisablesound.Items2")})
        resources.ApplyResources(Me.rdpdisablesound, "rdpdisablesound")
        Me.rdpdisablesound.Name = "rdpdisablesound"
        '
        'RDPUnmapUSB
        '
        resources.ApplyResources(Me.RDPUnmapUSB, "RDPUnmapUSB")
        Me.RDPUnmapUSB.Name = "RDPUnmapUSB"
        Me.RDPUnmapUSB.UseVisualStyleBackColor = True
        '
        'unisession
        '
        resources.ApplyResources(Me.unisession, "unisession")
        Me.unisession.Name = "unisession"
        Me.unisession.UseVisualStyleBackColor = True
        '
        'WTOS_RDP
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WTOS_RDP"
        Me.TabControl1.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        Me.Options.ResumeLayout(False)
        Me.Options.PerformLayout()
        CType(Me.rdpmouseqtimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Console As System.Windows.Forms.CheckBox
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents unmapserial As System.Windows.Forms.CheckBox
    Friend WithEvents unmapprinter As System.Windows.Forms.CheckBox
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents Bandwidth As System.Windows.Forms.CheckBox
    Friend WithEvents Reducer As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents smartcard As System.Windows.Forms.CheckBox
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents mapusbdev As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Autoconnect As System.Windows.Forms.TextBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Icons As System.Windows.Forms.TextBox
    Friend WithEvents Command As System.Windows.Forms.TextBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Reconnect As System.Windows.Forms.TextBox
    Friend WithEvents Description As System.Windows.Forms.TextBox
    Friend WithEvents Host As System.Windows.Forms.TextBox
    Friend WithEvents Colors As System.Windows.Forms.ComboBox
    Friend WithEvents Fullscreen As System.Windows.Forms.CheckBox
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Options As System.Windows.Forms.TabPage
    Friend WithEvents unisession As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents theme As System.Windows.Forms.CheckBox
    Friend WithEvents animation As System.Windows.Forms.CheckBox
    Friend WithEvents content As System.Windows.Forms.CheckBox
    Friend WithEvents wallpaper As System.Windows.Forms.CheckBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents encpass As System.Windows.Forms.CheckBox
    Friend WithEvents encuser As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Directory As System.Windows.Forms.TextBox
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Domain As System.Windows.Forms.TextBox
    Friend WithEvents localcopy As System.Windows.Forms.CheckBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Password As System.Windows.Forms.TextBox
    Friend WithEvents Username As System.Windows.Forms.TextBox
    Friend WithEvents Resolution As System.Windows.Forms.ComboBox
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RDPUnmapUSB As System.Windows.Forms.CheckBox
    Friend WithEvents keepalive As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Fontsmoothing As System.Windows.Forms.CheckBox
    Friend WithEvents rdpdisablesound As System.Windows.Forms.ComboBox
    Friend WithEvents rdpmouseqtimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents rdpcheetah As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents rdplogonbox As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents rdpunmapclip As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents rdpaudiorec As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents rdpaudioquality As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
