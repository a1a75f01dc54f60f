<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linux_RDP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux_RDP))
        Me.rdpprotocol = New System.Windows.Forms.ComboBox()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.rdpsound = New System.Windows.Forms.CheckBox()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.rdpdrives = New System.Windows.Forms.TextBox()
        Me.rdpautoconnect = New System.Windows.Forms.CheckBox()
        Me.rdpcomdevice = New System.Windows.Forms.ComboBox()
        Me.rdpcomport = New System.Windows.Forms.ComboBox()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.rdplptdevice = New System.Windows.Forms.ComboBox()
        Me.rdplptport = New System.Windows.Forms.ComboBox()
        Me.rdpbasedir = New System.Windows.Forms.TextBox()
        Me.rdpdevice = New System.Windows.Forms.ComboBox()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.rdpencryption = New System.Windows.Forms.CheckBox()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.rdpping = New System.Windows.Forms.CheckBox()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.rdpdirectory = New System.Windows.Forms.TextBox()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.rdpicon = New System.Windows.Forms.TextBox()
        Me.rdpcommand = New System.Windows.Forms.TextBox()
        Me.rdpdomain = New System.Windows.Forms.TextBox()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.rdplocalcopy = New System.Windows.Forms.CheckBox()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.rdppassword = New System.Windows.Forms.TextBox()
        Me.rdpusername = New System.Windows.Forms.TextBox()
        Me.rdpresolution = New System.Windows.Forms.ComboBox()
        Me.rdpbandwidth = New System.Windows.Forms.CheckBox()
        Me.Label322 = New System.Windows.Forms.Label()
        Me.Label323 = New System.Windows.Forms.Label()
        Me.Label324 = New System.Windows.Forms.Label()
        Me.rdpreconnect = New System.Windows.Forms.TextBox()
        Me.rdpdescription = New System.Windows.Forms.TextBox()
        Me.rdphost = New System.Windows.Forms.TextBox()
        Me.rdpcolors = New System.Windows.Forms.ComboBox()
        Me.rdpfullscreen = New System.Windows.Forms.CheckBox()
        Me.Label325 = New System.Windows.Forms.Label()
        Me.Label327 = New System.Windows.Forms.Label()
        Me.Label328 = New System.Windows.Forms.Label()
        Me.Label330 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rdpstartmenutitel = New System.Windows.Forms.TextBox()
        Me.rdpshowdesktop = New System.Windows.Forms.CheckBox()
        Me.rdpshowstart = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'rdpprotocol
        '
        resources.ApplyResources(Me.rdpprotocol, "rdpprotocol")
        Me.rdpprotocol.FormattingEnabled = True
        Me.rdpprotocol.Items.AddRange(New Object() {resources.GetString("rdpprotocol.Items"), resources.GetString("rdpprotocol.Items1")})
        Me.rdpprotocol.Name = "rdpprotocol"
        Me.ToolTip1.SetToolTip(Me.rdpprotocol, resources.GetString("rdpprotocol.ToolTip"))
        '
        'Label307
        '
        resources.ApplyResources(Me.Label307, "Label307")
        Me.Label307.Name = "Label307"
        Me.ToolTip1.SetToolTip(Me.Label307, resources.GetString("Label307.ToolTip"))
        '
        'rdpsound
        '
        resources.ApplyResources(Me.rdpsound, "rdpsound")
        Me.rdpsound.Name = "rdpsound"
        Me.ToolTip1.SetToolTip(Me.rdpsound, resources.GetString("rdpsound.ToolTip"))
        Me.rdpsound.UseVisualStyleBackColor = True
        '
        'Label306
        '
        resources.ApplyResources(Me.Label306, "Label306")
        Me.Label306.Name = "Label306"
        Me.ToolTip1.SetToolTip(Me.Label306, resources.GetString("Label306.ToolTip"))
        '
        'rdpdrives
        '
        resources.ApplyResources(Me.rdpdrives, "rdpdrives")
        Me.rdpdrives.Name = "rdpdrives"
        Me.ToolTip1.SetToolTip(Me.rdpdrives, resources.GetString("rdpdrives.ToolTip"))
        '
        'rdpautoconnect
        '
        resources.ApplyResources(Me.rdpautoconnect, "rdpautoconnect")
        Me.rdpautoconnect.Name = "rdpautoconnect"
        Me.ToolTip1.SetToolTip(Me.rdpautoconnect, resources.GetString("rdpautoconnect.ToolTip"))
        Me.rdpautoconnect.UseVisualStyleBackColor = True
        '
        'rdpcomdevice
        '
        resources.ApplyResources(Me.rdpcomdevice, "rdpcomdevice")
        Me.rdpcomdevice.FormattingEnabled = True
        Me.rdpcomdevice.Items.AddRange(New Object() {resources.GetString("rdpcomdevice.Items"), resources.GetString("rdpcomdevice.Items1"), resources.GetString("rdpcomdevice.Items2"), resources.GetString("rdpcomdevice.Items3"), resources.GetString("rdpcomdevice.Items4"), resources.GetString("rdpcomdevice.Items5")})
        Me.rdpcomdevice.Name = "rdpcomdevice"
        Me.ToolTip1.SetToolTip(Me.rdpcomdevice, resources.GetString("rdpcomdevice.ToolTip"))
        '
        'rdpcomport
        '
        resources.ApplyResources(Me.rdpcomport, "rdpcomport")
        Me.rdpcomport.FormattingEnabled = True
        Me.rdpcomport.Items.AddRange(New Object() {resources.GetString("rdpcomport.Items"), resources.GetString("rdpcomport.Items1"), resources.GetString("rdpcomport.Items2"), resources.GetString("rdpcomport.Items3")})
        Me.rdpcomport.Name = "rdpcomport"
        Me.ToolTip1.SetToolTip(Me.rdpcomport, resources.GetString("rdpcomport.ToolTip"))
        '
        'Label216
        '
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.Name = "Label216"
        Me.ToolTip1.SetToolTip(Me.Label216, resources.GetString("Label216.ToolTip"))
        '
        'Label305
        '
        resources.ApplyResources(Me.Label305, "Label305")
        Me.Label305.Name = "Label305"
        Me.ToolTip1.SetToolTip(Me.Label305, resources.GetString("Label305.ToolTip"))
        '
        'rdplptdevice
        '
        resources.ApplyResources(Me.rdplptdevice, "rdplptdevice")
        Me.rdplptdevice.FormattingEnabled = True
        Me.rdplptdevice.Items.AddRange(New Object() {resources.GetString("rdplptdevice.Items"), resources.GetString("rdplptdevice.Items1"), resources.GetString("rdplptdevice.Items2"), resources.GetString("rdplptdevice.Items3"), resources.GetString("rdplptdevice.Items4"), resources.GetString("rdplptdevice.Items5")})
        Me.rdplptdevice.Name = "rdplptdevice"
        Me.ToolTip1.SetToolTip(Me.rdplptdevice, resources.GetString("rdplptdevice.ToolTip"))
        '
        'rdplptport
        '
        resources.ApplyResources(Me.rdplptport, "rdplptport")
        Me.rdplptport.FormattingEnabled = True
        Me.rdplptport.Items.AddRange(New Object() {resources.GetString("rdplptport.Items"), resources.GetString("rdplptport.Items1"), resources.GetString("rdplptport.Items2"), resources.GetString("rdplptport.Items3")})
        Me.rdplptport.Name = "rdplptport"
        Me.ToolTip1.SetToolTip(Me.rdplptport, resources.GetString("rdplptport.ToolTip"))
        '
        'rdpbasedir
        '
        resources.ApplyResources(Me.rdpbasedir, "rdpbasedir")
        Me.rdpbasedir.Name = "rdpbasedir"
        Me.ToolTip1.SetToolTip(Me.rdpbasedir, resources.GetString("rdpbasedir.ToolTip"))
        '
        'rdpdevice
        '
        resources.ApplyResources(Me.rdpdevice, "rdpdevice")
        Me.rdpdevice.FormattingEnabled = True
        Me.rdpdevice.Items.AddRange(New Object() {resources.GetString("rdpdevice.Items"), resources.GetString("rdpdevice.Items1"), resources.GetString("rdpdevice.Items2")})
        Me.rdpdevice.Name = "rdpdevice"
        Me.ToolTip1.SetToolTip(Me.rdpdevice, resources.GetString("rdpdevice.ToolTip"))
        '
        'Label214
        '
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.Name = "Label214"
        Me.ToolTip1.SetToolTip(Me.Label214, resources.GetString("Label214.ToolTip"))
        '
        'Label215
        '
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.Name = "Label215"
        Me.ToolTip1.SetToolTip(Me.Label215, resources.GetString("Label215.ToolTip"))
        '
        'Label302
        '
        resources.ApplyResources(Me.Label302, "Label302")
        Me.Label302.Name = "Label302"
        Me.ToolTip1.SetToolTip(Me.Label302, resources.GetString("Label302.ToolTip"))
        '
        'Label303
        '
        resources.ApplyResources(Me.Label303, "Label303")
        Me.Label303.Name = "Label303"
        Me.ToolTip1.SetToolTip(Me.Label303, resources.GetString("Label303.ToolTip"))
        '
        'Label304
        '
        resources.ApplyResources(Me.Label304, "Label304")
        Me.Label304.Name = "Label304"
        Me.ToolTip1.SetToolTip(Me.Label304, resources.GetString("Label304.ToolTip"))
        '
        'rdpencryption
        '
        resources.ApplyResources(Me.rdpencryption, "rdpencryption")
        Me.rdpencryption.Name = "rdpencryption"
        Me.ToolTip1.SetToolTip(Me.rdpencryption, resources.GetString("rdpencryption.ToolTip"))
        Me.rdpencryption.UseVisualStyleBackColor = True
        '
        'Label212
        '
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.Name = "Label212"
        Me.ToolTip1.SetToolTip(Me.Label212, resources.GetString("Label212.ToolTip"))
        '
        'rdpping
        '
        resources.ApplyResources(Me.rdpping, "rdpping")
        Me.rdpping.Name = "rdpping"
        Me.ToolTip1.SetToolTip(Me.rdpping, resources.GetString("rdpping.ToolTip"))
        Me.rdpping.UseVisualStyleBackColor = True
        '
        'Label210
        '
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.Name = "Label210"
        Me.ToolTip1.SetToolTip(Me.Label210, resources.GetString("Label210.ToolTip"))
        '
        'Label209
        '
        resources.ApplyResources(Me.Label209, "Label209")
        Me.Label209.Name = "Label209"
        Me.ToolTip1.SetToolTip(Me.Label209, resources.GetString("Label209.ToolTip"))
        '
        'Label211
        '
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.Name = "Label211"
        Me.ToolTip1.SetToolTip(Me.Label211, resources.GetString("Label211.ToolTip"))
        '
        'Label213
        '
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.Name = "Label213"
        Me.ToolTip1.SetToolTip(Me.Label213, resources.GetString("Label213.ToolTip"))
        '
        'rdpdirectory
        '
        resources.ApplyResources(Me.rdpdirectory, "rdpdirectory")
        Me.rdpdirectory.Name = "rdpdirectory"
        Me.ToolTip1.SetToolTip(Me.rdpdirectory, resources.GetString("rdpdirectory.ToolTip"))
        '
        'Label217
        '
        resources.ApplyResources(Me.Label217, "Label217")
        Me.Label217.Name = "Label217"
        Me.ToolTip1.SetToolTip(Me.Label217, resources.GetString("Label217.ToolTip"))
        '
        'Label218
        '
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.Name = "Label218"
        Me.ToolTip1.SetToolTip(Me.Label218, resources.GetString("Label218.ToolTip"))
        '
        'rdpicon
        '
        resources.ApplyResources(Me.rdpicon, "rdpicon")
        Me.rdpicon.Name = "rdpicon"
        Me.ToolTip1.SetToolTip(Me.rdpicon, resources.GetString("rdpicon.ToolTip"))
        '
        'rdpcommand
        '
        resources.ApplyResources(Me.rdpcommand, "rdpcommand")
        Me.rdpcommand.Name = "rdpcommand"
        Me.ToolTip1.SetToolTip(Me.rdpcommand, resources.GetString("rdpcommand.ToolTip"))
        '
        'rdpdomain
        '
        resources.ApplyResources(Me.rdpdomain, "rdpdomain")
        Me.rdpdomain.Name = "rdpdomain"
        Me.ToolTip1.SetToolTip(Me.rdpdomain, resources.GetString("rdpdomain.ToolTip"))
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
        'rdplocalcopy
        '
        resources.ApplyResources(Me.rdplocalcopy, "rdplocalcopy")
        Me.rdplocalcopy.Name = "rdplocalcopy"
        Me.ToolTip1.SetToolTip(Me.rdplocalcopy, resources.GetString("rdplocalcopy.ToolTip"))
        Me.rdplocalcopy.UseVisualStyleBackColor = True
        '
        'Label221
        '
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.Name = "Label221"
        Me.ToolTip1.SetToolTip(Me.Label221, resources.GetString("Label221.ToolTip"))
        '
        'rdppassword
        '
        resources.ApplyResources(Me.rdppassword, "rdppassword")
        Me.rdppassword.Name = "rdppassword"
        Me.ToolTip1.SetToolTip(Me.rdppassword, resources.GetString("rdppassword.ToolTip"))
        '
        'rdpusername
        '
        resources.ApplyResources(Me.rdpusername, "rdpusername")
        Me.rdpusername.Name = "rdpusername"
        Me.ToolTip1.SetToolTip(Me.rdpusername, resources.GetString("rdpusername.ToolTip"))
        '
        'rdpresolution
        '
        resources.ApplyResources(Me.rdpresolution, "rdpresolution")
        Me.rdpresolution.FormattingEnabled = True
        Me.rdpresolution.Items.AddRange(New Object() {resources.GetString("rdpresolution.Items"), resources.GetString("rdpresolution.Items1"), resources.GetString("rdpresolution.Items2"), resources.GetString("rdpresolution.Items3"), resources.GetString("rdpresolution.Items4"), resources.GetString("rdpresolution.Items5")})
        Me.rdpresolution.Name = "rdpresolution"
        Me.ToolTip1.SetToolTip(Me.rdpresolution, resources.GetString("rdpresolution.ToolTip"))
        '
        'rdpbandwidth
        '
        resources.ApplyResources(Me.rdpbandwidth, "rdpbandwidth")
        Me.rdpbandwidth.Name = "rdpbandwidth"
        Me.ToolTip1.SetToolTip(Me.rdpbandwidth, resources.GetString("rdpbandwidth.ToolTip"))
        Me.rdpbandwidth.UseVisualStyleBackColor = True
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
        'rdpreconnect
        '
        resources.ApplyResources(Me.rdpreconnect, "rdpreconnect")
        Me.rdpreconnect.Name = "rdpreconnect"
        Me.ToolTip1.SetToolTip(Me.rdpreconnect, resources.GetString("rdpreconnect.ToolTip"))
        '
        'rdpdescription
        '
        resources.ApplyResources(Me.rdpdescription, "rdpdescription")
        Me.rdpdescription.Name = "rdpdescription"
        Me.ToolTip1.SetToolTip(Me.rdpdescription, resources.GetString("rdpdescription.ToolTip"))
        '
        'rdphost
        '
        resources.ApplyResources(Me.rdphost, "rdphost")
        Me.rdphost.Name = "rdphost"
        Me.ToolTip1.SetToolTip(Me.rdphost, resources.GetString("rdphost.ToolTip"))
        '
        'rdpcolors
        '
        resources.ApplyResources(Me.rdpcolors, "rdpcolors")
        Me.rdpcolors.FormattingEnabled = True
        Me.rdpcolors.Items.AddRange(New Object() {resources.GetString("rdpcolors.Items"), resources.GetString("rdpcolors.Items1"), resources.GetString("rdpcolors.Items2"), resources.GetString("rdpcolors.Items3"), resources.GetString("rdpcolors.Items4")})
        Me.rdpcolors.Name = "rdpcolors"
        Me.ToolTip1.SetToolTip(Me.rdpcolors, resources.GetString("rdpcolors.ToolTip"))
        '
        'rdpfullscreen
        '
        resources.ApplyResources(Me.rdpfullscreen, "rdpfullscreen")
        Me.rdpfullscreen.Name = "rdpfullscreen"
        Me.ToolTip1.SetToolTip(Me.rdpfullscreen, resources.GetString("rdpfullscreen.ToolTip"))
        Me.rdpfullscreen.UseVisualStyleBackColor = True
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
        'rdpstartmenutitel
        '
        resources.ApplyResources(Me.rdpstartmenutitel, "rdpstartmenutitel")
        Me.rdpstartmenutitel.Name = "rdpstartmenutitel"
        Me.ToolTip1.SetToolTip(Me.rdpstartmenutitel, resources.GetString("rdpstartmenutitel.ToolTip"))
        '
        'rdpshowdesktop
        '
        resources.ApplyResources(Me.rdpshowdesktop, "rdpshowdesktop")
        Me.rdpshowdesktop.Name = "rdpshowdesktop"
        Me.ToolTip1.SetToolTip(Me.rdpshowdesktop, resources.GetString("rdpshowdesktop.ToolTip"))
        Me.rdpshowdesktop.UseVisualStyleBackColor = True
        '
        'rdpshowstart
        '
        resources.ApplyResources(Me.rdpshowstart, "rdpshowstart")
        Me.rdpshowstart.Name = "rdpshowstart"
        Me.ToolTip1.SetToolTip(Me.rdpshowstart, resources.GetString("rdpshowstart.ToolTip"))
        Me.rdpshowstart.UseVisualStyleBackColor = True
        '
        'Linux_RDP
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.rdpstartmenutitel)
        Me.Controls.Add(Me.rdpshowdesktop)
        Me.Controls.Add(Me.rdpshowstart)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.rdpprotocol)
        Me.Controls.Add(Me.Label307)
        Me.Controls.Add(Me.rdpsound)
        Me.Controls.Add(Me.Label306)
        Me.Controls.Add(Me.rdpdrives)
        Me.Controls.Add(Me.rdpautoconnect)
        Me.Controls.Add(Me.rdpcomdevice)
        Me.Controls.Add(Me.rdpcomport)
        Me.Controls.Add(Me.Label216)
        Me.Controls.Add(Me.Label305)
        Me.Controls.Add(Me.rdplptdevice)
        Me.Controls.Add(Me.rdplptport)
        Me.Controls.Add(Me.rdpbasedir)
        Me.Controls.Add(Me.rdpdevice)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.Label215)
        Me.Controls.Add(Me.Label302)
        Me.Controls.Add(Me.Label303)
        Me.Controls.Add(Me.Label304)
        Me.Controls.Add(Me.rdpencryption)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.rdpping)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.Label209)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.Label213)
        Me.Controls.Add(Me.rdpdirectory)
        Me.Controls.Add(Me.Label217)
        Me.Controls.Add(Me.Label218)
        Me.Controls.Add(Me.rdpicon)
        Me.Controls.Add(Me.rdpcommand)
        Me.Controls.Add(Me.rdpdomain)
        Me.Controls.Add(Me.Label219)
        Me.Controls.Add(Me.Label220)
        Me.Controls.Add(Me.rdplocalcopy)
        Me.Controls.Add(Me.Label221)
        Me.Controls.Add(Me.rdppassword)
        Me.Controls.Add(Me.rdpusername)
        Me.Controls.Add(Me.rdpresolution)
        Me.Controls.Add(Me.rdpbandwidth)
        Me.Controls.Add(Me.Label322)
        Me.Controls.Add(Me.Label323)
        Me.Controls.Add(Me.Label324)
        Me.Controls.Add(Me.rdpreconnect)
        Me.Controls.Add(Me.rdpdescription)
        Me.Controls.Add(Me.rdphost)
        Me.Controls.Add(Me.rdpcolors)
        Me.Controls.Add(Me.rdpfullscreen)
        Me.Controls.Add(Me.Label325)
        Me.Controls.Add(Me.Label327)
        Me.Controls.Add(Me.Label328)
        Me.Controls.Add(Me.Label330)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linux_RDP"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdpprotocol As System.Windows.Forms.ComboBox
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents rdpsound As System.Windows.Forms.CheckBox
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents rdpdrives As System.Windows.Forms.TextBox
    Friend WithEvents rdpautoconnect As System.Windows.Forms.CheckBox
    Friend WithEvents rdpcomdevice As System.Windows.Forms.ComboBox
    Friend WithEvents rdpcomport As System.Windows.Forms.ComboBox
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents rdplptdevice As System.Windows.Forms.ComboBox
    Friend WithEvents rdplptport As System.Windows.Forms.ComboBox
    Friend WithEvents rdpbasedir As System.Windows.Forms.TextBox
    Friend WithEvents rdpdevice As System.Windows.Forms.ComboBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents rdpencryption As System.Windows.Forms.CheckBox
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents rdpping As System.Windows.Forms.CheckBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents rdpdirectory As System.Windows.Forms.TextBox
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents rdpicon As System.Windows.Forms.TextBox
    Friend WithEvents rdpcommand As System.Windows.Forms.TextBox
    Friend WithEvents rdpdomain As System.Windows.Forms.TextBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents rdplocalcopy As System.Windows.Forms.CheckBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents rdppassword As System.Windows.Forms.TextBox
    Friend WithEvents rdpusername As System.Windows.Forms.TextBox
    Friend WithEvents rdpresolution As System.Windows.Forms.ComboBox
    Friend WithEvents rdpbandwidth As System.Windows.Forms.CheckBox
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents rdpreconnect As System.Windows.Forms.TextBox
    Friend WithEvents rdpdescription As System.Windows.Forms.TextBox
    Friend WithEvents rdphost As System.Windows.Forms.TextBox
    Friend WithEvents rdpcolors As System.Windows.Forms.ComboBox
    Friend WithEvents rdpfullscreen As System.Windows.Forms.CheckBox
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents Label330 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents rdpstartmenutitel As System.Windows.Forms.TextBox
    Friend WithEvents rdpshowdesktop As System.Windows.Forms.CheckBox
    Friend WithEvents rdpshowstart As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
