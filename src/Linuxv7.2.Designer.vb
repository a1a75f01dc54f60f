Partial Class Linuxv7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linuxv7))
        Me.Label144.Name = "Label144"
        Me.ToolTip1.SetToolTip(Me.Label144, resources.GetString("Label144.ToolTip"))
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.Name = "Label145"
        Me.ToolTip1.SetToolTip(Me.Label145, resources.GetString("Label145.ToolTip"))
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.Name = "Label146"
        Me.ToolTip1.SetToolTip(Me.Label146, resources.GetString("Label146.ToolTip"))
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        Me.ToolTip1.SetToolTip(Me.Label28, resources.GetString("Label28.ToolTip"))
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.Name = "Label151"
        Me.ToolTip1.SetToolTip(Me.Label151, resources.GetString("Label151.ToolTip"))
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.Name = "Label152"
        Me.ToolTip1.SetToolTip(Me.Label152, resources.GetString("Label152.ToolTip"))
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.Name = "Label155"
        Me.ToolTip1.SetToolTip(Me.Label155, resources.GetString("Label155.ToolTip"))
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.Name = "Label156"
        Me.ToolTip1.SetToolTip(Me.Label156, resources.GetString("Label156.ToolTip"))
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.Name = "Label157"
        Me.ToolTip1.SetToolTip(Me.Label157, resources.GetString("Label157.ToolTip"))
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.Name = "Label158"
        Me.ToolTip1.SetToolTip(Me.Label158, resources.GetString("Label158.ToolTip"))
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.General1)
        Me.TabControl1.Controls.Add(Me.General2)
        Me.TabControl1.Controls.Add(Me.General3)
        Me.TabControl1.Controls.Add(Me.Display)
        Me.TabControl1.Controls.Add(Me.Time)
        Me.TabControl1.Controls.Add(Me.Network)
        Me.TabControl1.Controls.Add(Me.Printing)
        Me.TabControl1.Controls.Add(Me.Wireless)
        Me.TabControl1.Controls.Add(Me.ICA)
        Me.TabControl1.Controls.Add(Me.RDP)
        Me.TabControl1.Controls.Add(Me.Firefox)
        Me.TabControl1.Controls.Add(Me.Terminal_Emulation)
        Me.TabControl1.Controls.Add(Me.SSH)
        Me.TabControl1.Controls.Add(Me.VDM)
        Me.TabControl1.Controls.Add(Me.VNC_Client)
        Me.TabControl1.Controls.Add(Me.XDMCP)
        Me.TabControl1.Controls.Add(Me.Custom)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'General1
        '
        Me.General1.Controls.Add(Me.GroupBox16)
        Me.General1.Controls.Add(Me.GroupBox19)
        Me.General1.Controls.Add(Me.GroupBox17)
        Me.General1.Controls.Add(Me.GroupBox15)
        Me.General1.Controls.Add(Me.GroupBox18)
        resources.ApplyResources(Me.General1, "General1")
        Me.General1.Name = "General1"
        Me.General1.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label673)
        Me.GroupBox16.Controls.Add(Me.Label674)
        Me.GroupBox16.Controls.Add(Me.Label675)
        Me.GroupBox16.Controls.Add(Me.Label676)
        Me.GroupBox16.Controls.Add(Me.ComboBox153)
        Me.GroupBox16.Controls.Add(Me.ComboBox154)
        Me.GroupBox16.Controls.Add(Me.ComboBox155)
        Me.GroupBox16.Controls.Add(Me.Label38)
        Me.GroupBox16.Controls.Add(Me.CheckBox14)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'Label674
        '
        resources.ApplyResources(Me.Label674, "Label674")
        Me.Label674.Name = "Label674"
        '
        'Label675
        '
        resources.ApplyResources(Me.Label675, "Label675")
        Me.Label675.Name = "Label675"
        '
        'Label676
        '
        resources.ApplyResources(Me.Label676, "Label676")
        Me.Label676.Name = "Label676"
        '
        'ComboBox153
        '
        Me.ComboBox153.FormattingEnabled = True
        Me.ComboBox153.Items.AddRange(New Object() {resources.GetString("ComboBox153.Items"), resources.GetString("ComboBox153.Items1"), resources.GetString("ComboBox153.Items2"), resources.GetString("ComboBox153.Items3")})
        resources.ApplyResources(Me.ComboBox153, "ComboBox153")
        Me.ComboBox153.Name = "ComboBox153"
        '
        'ComboBox154
        '
        Me.ComboBox154.FormattingEnabled = True
        Me.ComboBox154.Items.AddRange(New Object() {resources.GetString("ComboBox154.Items"), resources.GetString("ComboBox154.Items1"), resources.GetString("ComboBox154.Items2"), resources.GetString("ComboBox154.Items3")})
        resources.ApplyResources(Me.ComboBox154, "ComboBox154")
        Me.ComboBox154.Name = "ComboBox154"
        '
        'ComboBox155
        '
        Me.ComboBox155.FormattingEnabled = True
        Me.ComboBox155.Items.AddRange(New Object() {resources.GetString("ComboBox155.Items"), resources.GetString("ComboBox155.Items1"), resources.GetString("ComboBox155.Items2"), resources.GetString("ComboBox155.Items3")})
        resources.ApplyResources(Me.ComboBox155, "ComboBox155")
        Me.ComboBox155.Name = "ComboBox155"
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.ComboBox60)
        Me.GroupBox19.Controls.Add(Me.Label103)
        Me.GroupBox19.Controls.Add(Me.CheckBox24)
        Me.GroupBox19.Controls.Add(Me.Label89)
        Me.GroupBox19.Controls.Add(Me.ComboBox46)
        Me.GroupBox19.Controls.Add(Me.Label88)
        Me.GroupBox19.Controls.Add(Me.TextBox9)
        Me.GroupBox19.Controls.Add(Me.Label66)
        Me.GroupBox19.Controls.Add(Me.Label61)
        Me.GroupBox19.Controls.Add(Me.CheckBox17)
        Me.GroupBox19.Controls.Add(Me.Label60)
        Me.GroupBox19.Controls.Add(Me.CheckBox13)
        Me.GroupBox19.Controls.Add(Me.Label4)
        Me.GroupBox19.Controls.Add(Me.TextBox3)
        Me.GroupBox19.Controls.Add(Me.Label41)
        Me.GroupBox19.Controls.Add(Me.CheckBox15)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'ComboBox60
        '
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {resources.GetString("ComboBox60.Items"), resources.GetString("ComboBox60.Items1"), resources.GetString("ComboBox60.Items2"), resources.GetString("ComboBox60.Items3"), resources.GetString("ComboBox60.Items4"), resources.GetString("ComboBox60.Items5"), resources.GetString("ComboBox60.Items6")})
        resources.ApplyResources(Me.ComboBox60, "ComboBox60")
        Me.ComboBox60.Name = "ComboBox60"
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'ComboBox46
        '
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {resources.GetString("ComboBox46.Items"), resources.GetString("ComboBox46.Items1"), resources.GetString("ComboBox46.Items2"), resources.GetString("ComboBox46.Items3")})
        resources.ApplyResources(Me.ComboBox46, "ComboBox46")
        Me.ComboBox46.Name = "ComboBox46"
        '
        'TextBox9
        '
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        '
        'CheckBox17
        '
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.CheckBox7)
        Me.GroupBox17.Controls.Add(Me.Label100)
        Me.GroupBox17.Controls.Add(Me.Label44)
        Me.GroupBox17.Controls.Add(Me.TextBox15)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label95)
        Me.GroupBox15.Controls.Add(Me.ComboBox33)
        Me.GroupBox15.Controls.Add(Me.Label96)
        Me.GroupBox15.Controls.Add(Me.CheckBox32)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'ComboBox33
        '
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {resources.GetString("ComboBox33.Items"), resources.GetString("ComboBox33.Items1"), resources.GetString("ComboBox33.Items2")})
        resources.ApplyResources(Me.ComboBox33, "ComboBox33")
        Me.ComboBox33.Name = "ComboBox33"
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TextBox58)
        Me.GroupBox18.Controls.Add(Me.Label160)
        Me.GroupBox18.Controls.Add(Me.ComboBox93)
        Me.GroupBox18.Controls.Add(Me.Label149)
        Me.GroupBox18.Controls.Add(Me.Label2)
        Me.GroupBox18.Controls.Add(Me.Label3)
        Me.GroupBox18.Controls.Add(Me.TextBox1)
        Me.GroupBox18.Controls.Add(Me.TextBox2)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'ComboBox93
        '
        Me.ComboBox93.FormattingEnabled = True
        Me.ComboBox93.Items.AddRange(New Object() {resources.GetString("ComboBox93.Items"), resources.GetString("ComboBox93.Items1"), resources.GetString("ComboBox93.Items2"), resources.GetString("ComboBox93.Items3")})
        resources.ApplyResources(Me.ComboBox93, "ComboBox93")
        Me.ComboBox93.Name = "ComboBox93"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.Name = "Label149"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'General2
        '
        Me.General2.Controls.Add(Me.GroupBox5)
        Me.General2.Controls.Add(Me.GroupBox2)
        Me.General2.Controls.Add(Me.GroupBox4)
        Me.General2.Controls.Add(Me.GroupBox1)
        Me.General2.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.General2, "General2")
        Me.General2.Name = "General2"
        Me.General2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox33)
        Me.GroupBox5.Controls.Add(Me.Label59)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'TextBox33
        '
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.TextBox33.Name = "TextBox33"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label105)
        Me.GroupBox2.Controls.Add(Me.ComboBox34)
        Me.GroupBox2.Controls.Add(Me.Label106)
        Me.GroupBox2.Controls.Add(Me.Label107)
        Me.GroupBox2.Controls.Add(Me.Label108)
        Me.GroupBox2.Controls.Add(Me.Label110)
        Me.GroupBox2.Controls.Add(Me.Label111)
        Me.GroupBox2.Controls.Add(Me.ComboBox35)
        Me.GroupBox2.Controls.Add(Me.ComboBox36)
        Me.GroupBox2.Controls.Add(Me.ComboBox37)
        Me.GroupBox2.Controls.Add(Me.ComboBox38)
        Me.GroupBox2.Controls.Add(Me.ComboBox39)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'ComboBox34
        '
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {resources.GetString("ComboBox34.Items"), resources.GetString("ComboBox34.Items1"), resources.GetString("ComboBox34.Items2"), resources.GetString("ComboBox34.Items3")})
        resources.ApplyResources(Me.ComboBox34, "ComboBox34")
        Me.ComboBox34.Name = "ComboBox34"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.Name = "Label106"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.Name = "Label107"
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.Name = "Label108"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.Name = "Label110"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.Name = "Label111"
        '
        'ComboBox35
        '
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {resources.GetString("ComboBox35.Items"), resources.GetString("ComboBox35.Items1"), resources.GetString("ComboBox35.Items2"), resources.GetString("ComboBox35.Items3"), resources.GetString("ComboBox35.Items4"), resources.GetString("ComboBox35.Items5"), resources.GetString("ComboBox35.Items6"), resources.GetString("ComboBox35.Items7")})
        resources.ApplyResources(Me.ComboBox35, "ComboBox35")
        Me.ComboBox35.Name = "ComboBox35"
        '
        'ComboBox36
        '
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {resources.GetString("ComboBox36.Items"), resources.GetString("ComboBox36.Items1"), resources.GetString("ComboBox36.Items2")})
        resources.ApplyResources(Me.ComboBox36, "ComboBox36")
        Me.ComboBox36.Name = "ComboBox36"
        '
        'ComboBox37
        '
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {resources.GetString("ComboBox37.Items"), resources.GetString("ComboBox37.Items1"), resources.GetString("ComboBox37.Items2")})
        resources.ApplyResources(Me.ComboBox37, "ComboBox37")
        Me.ComboBox37.Name = "ComboBox37"
        '
        'ComboBox38
        '
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {resources.GetString("ComboBox38.Items"), resources.GetString("ComboBox38.Items1"), resources.GetString("ComboBox38.Items2"), resources.GetString("ComboBox38.Items3")})
        resources.ApplyResources(Me.ComboBox38, "ComboBox38")
        Me.ComboBox38.Name = "ComboBox38"
        '
        'ComboBox39
        '
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {resources.GetString("ComboBox39.Items"), resources.GetString("ComboBox39.Items1"), resources.GetString("ComboBox39.Items2"), resources.GetString("ComboBox39.Items3")})
        resources.ApplyResources(Me.ComboBox39, "ComboBox39")
        Me.ComboBox39.Name = "ComboBox39"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label87)
        Me.GroupBox4.Controls.Add(Me.ComboBox29)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {resources.GetString("ComboBox29.Items"), resources.GetString("ComboBox29.Items1"), resources.GetString("ComboBox29.Items2"), resources.GetString("ComboBox29.Items3"), resources.GetString("ComboBox29.Items4"), resources.GetString("ComboBox29.Items5"), resources.GetString("ComboBox29.Items6"), resources.GetString("ComboBox29.Items7"), resources.GetString("ComboBox29.Items8"), resources.GetString("ComboBox29.Items9"), resources.GetString("ComboBox29.Items10")})
        resources.ApplyResources(Me.ComboBox29, "ComboBox29")
        Me.ComboBox29.Name = "ComboBox29"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.ComboBox28)
        Me.GroupBox1.Controls.Add(Me.Label109)
        Me.GroupBox1.Controls.Add(Me.Label113)
        Me.GroupBox1.Controls.Add(Me.Label114)
        Me.GroupBox1.Controls.Add(Me.Label115)
        Me.GroupBox1.Controls.Add(Me.ComboBox41)
        Me.GroupBox1.Controls.Add(Me.ComboBox42)
        Me.GroupBox1.Controls.Add(Me.ComboBox43)
        Me.GroupBox1.Controls.Add(Me.ComboBox44)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'NumericUpDown3
        '
        resources.ApplyResources(Me.NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {resources.GetString("ComboBox28.Items"), resources.GetString("ComboBox28.Items1"), resources.GetString("ComboBox28.Items2"), resources.GetString("ComboBox28.Items3"), resources.GetString("ComboBox28.Items4"), resources.GetString("ComboBox28.Items5"), resources.GetString("ComboBox28.Items6"), resources.GetString("ComboBox28.Items7"), resources.GetString("ComboBox28.Items8"), resources.GetString("ComboBox28.Items9"), resources.GetString("ComboBox28.Items10"), resources.GetString("ComboBox28.Items11"), resources.GetString("ComboBox28.Items12"), resources.GetString("ComboBox28.Items13"), resources.GetString("ComboBox28.Items14"), resources.GetString("ComboBox28.Items15"), resources.GetString("ComboBox28.Items16"), resources.GetString("ComboBox28.Items17"), resources.GetString("ComboBox28.Items18"), resources.GetString("ComboBox28.Items19"), resources.GetString("ComboBox28.Items20"), resources.GetString("ComboBox28.Items21"), resources.GetString("ComboBox28.Items22"), resources.GetString("ComboBox28.Items23"), resources.GetString("ComboBox28.Items24"), resources.GetString("ComboBox28.Items25"), resources.GetString("ComboBox28.Items26"), resources.GetString("ComboBox28.Items27"), resources.GetString("ComboBox28.Items28"), resources.GetString("ComboBox28.Items29"), resources.GetString("ComboBox28.Items30"), resources.GetString("ComboBox28.Items31"), resources.GetString("ComboBox28.Items32"), resources.GetString("ComboBox28.Items33"), resources.GetString("ComboBox28.Items34"), resources.GetString("ComboBox28.Items35"), resources.GetString("ComboBox28.Items36"), resources.GetString("ComboBox28.Items37"), resources.GetString("ComboBox28.Items38"), resources.GetString("ComboBox28.Items39"), resources.GetString("ComboBox28.Items40"), resources.GetString("ComboBox28.Items41"), resources.GetString("ComboBox28.Items42"), resources.GetString("ComboBox28.Items43"), resources.GetString("ComboBox28.Items44"), resources.GetString("ComboBox28.Items45"), resources.GetString("ComboBox28.Items46"), resources.GetString("ComboBox28.Items47"), resources.GetString("ComboBox28.Items48"), resources.GetString("ComboBox28.Items49"), resources.GetString("ComboBox28.Items50"), resources.GetString("ComboBox28.Items51"), resources.GetString("ComboBox28.Items52"), resources.GetString("ComboBox28.Items53"), resources.GetString("ComboBox28.Items54"), resources.GetString("ComboBox28.Items55"), resources.GetString("ComboBox28.Items56"), resources.GetString("ComboBox28.Items57"), resources.GetString("ComboBox28.Items58"), resources.GetString("ComboBox28.Items59"), resources.GetString("ComboBox28.Items60"), resources.GetString("ComboBox28.Items61"), resources.GetString("ComboBox28.Items62"), resources.GetString("ComboBox28.Items63"), resources.GetString("ComboBox28.Items64"), resources.GetString("ComboBox28.Items65"), resources.GetString("ComboBox28.Items66"), resources.GetString("ComboBox28.Items67"), resources.GetString("ComboBox28.Items68"), resources.GetString("ComboBox28.Items69"), resources.GetString("ComboBox28.Items70"), resources.GetString("ComboBox28.Items71"), resources.GetString("ComboBox28.Items72"), resources.GetString("ComboBox28.Items73"), resources.GetString("ComboBox28.Items74"), resources.GetString("ComboBox28.Items75"), resources.GetString("ComboBox28.Items76"), resources.GetString("ComboBox28.Items77"), resources.GetString("ComboBox28.Items78"), resources.GetString("ComboBox28.Items79"), resources.GetString("ComboBox28.Items80"), resources.GetString("ComboBox28.Items81"), resources.GetString("ComboBox28.Items82"), resources.GetString("ComboBox28.Items83"), resources.GetString("ComboBox28.Items84"), resources.GetString("ComboBox28.Items85"), resources.GetString("ComboBox28.Items86"), resources.GetString("ComboBox28.Items87"), resources.GetString("ComboBox28.Items88"), resources.GetString("ComboBox28.Items89"), resources.GetString("ComboBox28.Items90"), resources.GetString("ComboBox28.Items91"), resources.GetString("ComboBox28.Items92"), resources.GetString("ComboBox28.Items93"), resources.GetString("ComboBox28.Items94"), resources.GetString("ComboBox28.Items95"), resources.GetString("ComboBox28.Items96"), resources.GetString("ComboBox28.Items97"), resources.GetString("ComboBox28.Items98"), resources.GetString("ComboBox28.Items99"), resources.GetString("ComboBox28.Items100"), resources.GetString("ComboBox28.Items101"), resources.GetString("ComboBox28.Items102"), resources.GetString("ComboBox28.Items103"), resources.GetString("ComboBox28.Items104"), resources.GetString("ComboBox28.Items105"), resources.GetString("ComboBox28.Items106"), resources.GetString("ComboBox28.Items107"), resources.GetString("ComboBox28.Items108"), resources.GetString("ComboBox28.Items109"), resources.GetString("ComboBox28.Items110"), resources.GetString("ComboBox28.Items111"), resources.GetString("ComboBox28.Items112"), resources.GetString("ComboBox28.Items113"), resources.GetString("ComboBox28.Items114"), resources.GetString("ComboBox28.Items115"), resources.GetString("ComboBox28.Items116"), resources.GetString("ComboBox28.Items117"), resources.GetString("ComboBox28.Items118"), resources.GetString("ComboBox28.Items119"), resources.GetString("ComboBox28.Items120"), resources.GetString("ComboBox28.Items121"), resources.GetString("ComboBox28.Items122"), resources.GetString("ComboBox28.Items123"), resources.GetString("ComboBox28.Items124"), resources.GetString("ComboBox28.Items125"), resources.GetString("ComboBox28.Items126"), resources.GetString("ComboBox28.Items127"), resources.GetString("ComboBox28.Items128"), resources.GetString("ComboBox28.Items129"), resources.GetString("ComboBox28.Items130"), resources.GetString("ComboBox28.Items131"), resources.GetString("ComboBox28.Items132"), resources.GetString("ComboBox28.Items133"), resources.GetString("ComboBox28.Items134"), resources.GetString("ComboBox28.Items135"), resources.GetString("ComboBox28.Items136"), resources.GetString("ComboBox28.Items137"), resources.GetString("ComboBox28.Items138"), resources.GetString("ComboBox28.Items139"), resources.GetString("ComboBox28.Items140"), resources.GetString("ComboBox28.Items141"), resources.GetString("ComboBox28.Items142"), resources.GetString("ComboBox28.Items143"), resources.GetString("ComboBox28.Items144"), resources.GetString("ComboBox28.Items145"), resources.GetString("ComboBox28.Items146"), resources.GetString("ComboBox28.Items147"), resources.GetString("ComboBox28.Items148"), resources.GetString("ComboBox28.Items149"), resources.GetString("ComboBox28.Items150"), resources.GetString("ComboBox28.Items151"), resources.GetString("ComboBox28.Items152"), resources.GetString("ComboBox28.Items153"), resources.GetString("ComboBox28.Items154"), resources.GetString("ComboBox28.Items155"), resources.GetString("ComboBox28.Items156"), resources.GetString("ComboBox28.Items157"), resources.GetString("ComboBox28.Items158"), resources.GetString("ComboBox28.Items159"), resources.GetString("ComboBox28.Items160"), resources.GetString("ComboBox28.Items161"), resources.GetString("ComboBox28.Items162"), resources.GetString("ComboBox28.Items163"), resources.GetString("ComboBox28.Items164"), resources.GetString("ComboBox28.Items165"), resources.GetString("ComboBox28.Items166"), resources.GetString("ComboBox28.Items167"), resources.GetString("ComboBox28.Items168"), resources.GetString("ComboBox28.Items169"), resources.GetString("ComboBox28.Items170"), resources.GetString("ComboBox28.Items171"), resources.GetString("ComboBox28.Items172"), resources.GetString("ComboBox28.Items173"), resources.GetString("ComboBox28.Items174"), resources.GetString("ComboBox28.Items175"), resources.GetString("ComboBox28.Items176"), resources.GetString("ComboBox28.Items177"), resources.GetString("ComboBox28.Items178"), resources.GetString("ComboBox28.Items179"), resources.GetString("ComboBox28.Items180"), resources.GetString("ComboBox28.Items181"), resources.GetString("ComboBox28.Items182"), resources.GetString("ComboBox28.Items183"), resources.GetString("ComboBox28.Items184"), resources.GetString("ComboBox28.Items185"), resources.GetString("ComboBox28.Items186"), resources.GetString("ComboBox28.Items187"), resources.GetString("ComboBox28.Items188"), resources.GetString("ComboBox28.Items189"), resources.GetString("ComboBox28.Items190"), resources.GetString("ComboBox28.Items191")})
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.Name = "ComboBox28"
        '
        'ComboBox41
        '
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {resources.GetString("ComboBox41.Items"), resources.GetString("ComboBox41.Items1"), resources.GetString("ComboBox41.Items2")})
        resources.ApplyResources(Me.ComboBox41, "ComboBox41")
        Me.ComboBox41.Name = "ComboBox41"
        '
        'ComboBox42
        '
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {resources.GetString("ComboBox42.Items"), resources.GetString("ComboBox42.Items1")})
        resources.ApplyResources(Me.ComboBox42, "ComboBox42")
        Me.ComboBox42.Name = "ComboBox42"
        '
        'ComboBox43
        '
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {resources.GetString("ComboBox43.Items"), resources.GetString("ComboBox43.Items1"), resources.GetString("ComboBox43.Items2"), resources.GetString("ComboBox43.Items3"), resources.GetString("ComboBox43.Items4"), resources.GetString("ComboBox43.Items5"), resources.GetString("ComboBox43.Items6"), resources.GetString("ComboBox43.Items7")})
        resources.ApplyResources(Me.ComboBox43, "ComboBox43")
        Me.ComboBox43.Name = "ComboBox43"
        '
        'ComboBox44
        '
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {resources.GetString("ComboBox44.Items"), resources.GetString("ComboBox44.Items1"), resources.GetString("ComboBox44.Items2")})
        resources.ApplyResources(Me.ComboBox44, "ComboBox44")
        Me.ComboBox44.Name = "ComboBox44"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label151)
        Me.GroupBox3.Controls.Add(Me.Label152)
        Me.GroupBox3.Controls.Add(Me.TextBox49)
        Me.GroupBox3.Controls.Add(Me.TextBox50)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.CheckBox18)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox3.Controls.Add(Me.CheckBox12)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label39)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TextBox49
        '
        resources.ApplyResources(Me.TextBox49, "TextBox49")
        Me.TextBox49.Name = "TextBox49"
        '
        'TextBox50
        '
        resources.ApplyResources(Me.TextBox50, "TextBox50")
        Me.TextBox50.Name = "TextBox50"
        '
        'NumericUpDown4
        '
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.Name = "NumericUpDown4"
        '
        'CheckBox18
        '
        resources.ApplyResources(Me.CheckBox18, "CheckBox18")
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'NumericUpDown2
        '
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.Name = "NumericUpDown2"
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'General3
        '
        Me.General3.Controls.Add(Me.GroupBox13)
        Me.General3.Controls.Add(Me.GroupBox28)
        Me.General3.Controls.Add(Me.GroupBox10)
        Me.General3.Controls.Add(Me.GroupBox9)
        Me.General3.Controls.Add(Me.GroupBox6)
        resources.ApplyResources(Me.General3, "General3")
        Me.General3.Name = "General3"
        Me.General3.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TextBox45)
        Me.GroupBox13.Controls.Add(Me.TextBox44)
        Me.GroupBox13.Controls.Add(Me.Label102)
        Me.GroupBox13.Controls.Add(Me.Label101)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'TextBox45
        '
        resources.ApplyResources(Me.TextBox45, "TextBox45")
        Me.TextBox45.Name = "TextBox45"
        '
        'TextBox44
        '
        resources.ApplyResources(Me.TextBox44, "TextBox44")
        Me.TextBox44.Name = "TextBox44"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label285)
        Me.GroupBox28.Controls.Add(Me.TextBox68)
        Me.GroupBox28.Controls.Add(Me.Label187)
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabStop = False
        '
        'Label285
        '
        resources.ApplyResources(Me.Label285, "Label285")
        Me.Label285.ForeColor = System.Drawing.Color.Transparent
        Me.Label285.Name = "Label285"
        '
        'TextBox68
        '
        resources.ApplyResources(Me.TextBox68, "TextBox68")
        Me.TextBox68.Name = "TextBox68"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox46)
        Me.GroupBox10.Controls.Add(Me.Label146)
        Me.GroupBox10.Controls.Add(Me.TextBox42)
        Me.GroupBox10.Controls.Add(Me.Label90)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'TextBox46
        '
        resources.ApplyResources(Me.TextBox46, "TextBox46")
        Me.TextBox46.Name = "TextBox46"
        '
        'TextBox42
        '
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        Me.TextBox42.Name = "TextBox42"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox41)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.CheckBox23)
        Me.GroupBox9.Controls.Add(Me.Label73)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'TextBox41
        '
        resources.ApplyResources(Me.TextBox41, "TextBox41")
        Me.TextBox41.Name = "TextBox41"
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.TextBox34)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'TextBox34
        '
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        Me.TextBox34.Name = "TextBox34"
        '
        'Display
        '
        Me.Display.Controls.Add(Me.GroupBox7)
        Me.Display.Controls.Add(Me.GroupBox8)
        Me.Display.Controls.Add(Me.TextBox22)
        Me.Display.Controls.Add(Me.Label124)
        Me.Display.Controls.Add(Me.Label677)
        Me.Display.Controls.Add(Me.ComboBox156)
        resources.ApplyResources(Me.Display, "Display")
        Me.Display.Name = "Display"
        Me.Display.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox40)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox7.Controls.Add(Me.CheckBox1)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.CheckBox21)
        Me.GroupBox7.Controls.Add(Me.CheckBox20)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.Label74)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'TextBox40
        '
        resources.ApplyResources(Me.TextBox40, "TextBox40")
        Me.TextBox40.Name = "TextBox40"
        '
        'NumericUpDown6
        '
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox59)
        Me.GroupBox8.Controls.Add(Me.ComboBox58)
        Me.GroupBox8.Controls.Add(Me.ComboBox57)
        Me.GroupBox8.Controls.Add(Me.Label99)
        Me.GroupBox8.Controls.Add(Me.ComboBox56)
        Me.GroupBox8.Controls.Add(Me.Label98)
        Me.GroupBox8.Controls.Add(Me.Label97)
        Me.GroupBox8.Controls.Add(Me.Label92)
        Me.GroupBox8.Controls.Add(Me.CheckBox2)
        Me.GroupBox8.Controls.Add(Me.Label91)
        Me.GroupBox8.Controls.Add(Me.ComboBox9)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.Button1)
        Me.GroupBox8.Controls.Add(Me.TextBox43)
        Me.GroupBox8.Controls.Add(Me.ComboBox1)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.Label68)
        Me.GroupBox8.Controls.Add(Me.ComboBox24)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.Label93)
        Me.GroupBox8.Controls.Add(Me.ComboBox11)
        Me.GroupBox8.Controls.Add(Me.Button2)
        Me.GroupBox8.Controls.Add(Me.TextBox35)
        Me.GroupBox8.Controls.Add(Me.TextBox25)
        Me.GroupBox8.Controls.Add(Me.Label94)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.ComboBox32)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'ComboBox59
        '
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Items.AddRange(New Object() {resources.GetString("ComboBox59.Items"), resources.GetString("ComboBox59.Items1"), resources.GetString("ComboBox59.Items2"), resources.GetString("ComboBox59.Items3"), resources.GetString("ComboBox59.Items4"), resources.GetString("ComboBox59.Items5"), resources.GetString("ComboBox59.Items6"), resources.GetString("ComboBox59.Items7"), resources.GetString("ComboBox59.Items8"), resources.GetString("ComboBox59.Items9"), resources.GetString("ComboBox59.Items10"), resources.GetString("ComboBox59.Items11"), resources.GetString("ComboBox59.Items12")})
        resources.ApplyResources(Me.ComboBox59, "ComboBox59")
        Me.ComboBox59.Name = "ComboBox59"
        '
        'ComboBox58
        '
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Items.AddRange(New Object() {resources.GetString("ComboBox58.Items"), resources.GetString("ComboBox58.Items1"), resources.GetString("ComboBox58.Items2"), resources.GetString("ComboBox58.Items3")})
        resources.ApplyResources(Me.ComboBox58, "ComboBox58")
        Me.ComboBox58.Name = "ComboBox58"
        '
        'ComboBox57
        '
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {resources.GetString("ComboBox57.Items"), resources.GetString("ComboBox57.Items1"), resources.GetString("ComboBox57.Items2"), resources.GetString("ComboBox57.Items3"), resources.GetString("ComboBox57.Items4")})
        resources.ApplyResources(Me.ComboBox57, "ComboBox57")
        Me.ComboBox57.Name = "ComboBox57"
        '
        'ComboBox56
        '
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {resources.GetString("ComboBox56.Items"), resources.GetString("ComboBox56.Items1"), resources.GetString("ComboBox56.Items2"), resources.GetString("ComboBox56.Items3")})
        resources.ApplyResources(Me.ComboBox56, "ComboBox56")
        Me.ComboBox56.Name = "ComboBox56"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {resources.GetString("ComboBox9.Items"), resources.GetString("ComboBox9.Items1"), resources.GetString("ComboBox9.Items2"), resources.GetString("ComboBox9.Items3")})
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.Name = "ComboBox9"
        '
        'NumericUpDown7
        '
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Name = "NumericUpDown7"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox43
        '
        resources.ApplyResources(Me.TextBox43, "TextBox43")
        Me.TextBox43.Name = "TextBox43"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2")})
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {resources.GetString("ComboBox24.Items"), resources.GetString("ComboBox24.Items1"), resources.GetString("ComboBox24.Items2"), resources.GetString("ComboBox24.Items3"), resources.GetString("ComboBox24.Items4"), resources.GetString("ComboBox24.Items5"), resources.GetString("ComboBox24.Items6"), resources.GetString("ComboBox24.Items7"), resources.GetString("ComboBox24.Items8"), resources.GetString("ComboBox24.Items9"), resources.GetString("ComboBox24.Items10"), resources.GetString("ComboBox24.Items11"), resources.GetString("ComboBox24.Items12")})
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.Name = "ComboBox24"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {resources.GetString("ComboBox11.Items"), resources.GetString("ComboBox11.Items1"), resources.GetString("ComboBox11.Items2")})
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.Name = "ComboBox11"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox35
        '
        resources.ApplyResources(Me.TextBox35, "TextBox35")
        Me.TextBox35.Name = "TextBox35"
        '
        'TextBox25
        '
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        '
        'ComboBox32
        '
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {resources.GetString("ComboBox32.Items"), resources.GetString("ComboBox32.Items1"), resources.GetString("ComboBox32.Items2"), resources.GetString("ComboBox32.Items3"), resources.GetString("ComboBox32.Items4")})
        resources.ApplyResources(Me.ComboBox32, "ComboBox32")
        Me.ComboBox32.Name = "ComboBox32"
        '
        'TextBox22
        '
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.Name = "TextBox22"
        '
        'ComboBox156
        '
        Me.ComboBox156.FormattingEnabled = True
        Me.ComboBox156.Items.AddRange(New Object() {resources.GetString("ComboBox156.Items"), resources.GetString("ComboBox156.Items1")})
        resources.ApplyResources(Me.ComboBox156, "ComboBox156")
        Me.ComboBox156.Name = "ComboBox156"
        '
        'Time
        '
        Me.Time.Controls.Add(Me.GroupBox20)
        resources.ApplyResources(Me.Time, "Time")
        Me.Time.Name = "Time"
        Me.Time.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.ComboBox54)
        Me.GroupBox20.Controls.Add(Me.ComboBox48)
        Me.GroupBox20.Controls.Add(Me.ComboBox53)
        Me.GroupBox20.Controls.Add(Me.ComboBox51)
        Me.GroupBox20.Controls.Add(Me.ComboBox55)
        Me.GroupBox20.Controls.Add(Me.ComboBox50)
        Me.GroupBox20.Controls.Add(Me.ComboBox52)
        Me.GroupBox20.Controls.Add(Me.ComboBox27)
        Me.GroupBox20.Controls.Add(Me.Label29)
        Me.GroupBox20.Controls.Add(Me.ComboBox31)
        Me.GroupBox20.Controls.Add(Me.Label14)
        Me.GroupBox20.Controls.Add(Me.ComboBox40)
        Me.GroupBox20.Controls.Add(Me.Label56)
        Me.GroupBox20.Controls.Add(Me.ComboBox45)
        Me.GroupBox20.Controls.Add(Me.ComboBox25)
        Me.GroupBox20.Controls.Add(Me.ComboBox14)
        Me.GroupBox20.Controls.Add(Me.ComboBox18)
        Me.GroupBox20.Controls.Add(Me.ComboBox16)
        Me.GroupBox20.Controls.Add(Me.Label57)
        Me.GroupBox20.Controls.Add(Me.ComboBox12)
        Me.GroupBox20.Controls.Add(Me.ComboBox49)
        Me.GroupBox20.Controls.Add(Me.ComboBox17)
        Me.GroupBox20.Controls.Add(Me.ComboBox13)
        Me.GroupBox20.Controls.Add(Me.ComboBox10)
        Me.GroupBox20.Controls.Add(Me.Label58)
        Me.GroupBox20.Controls.Add(Me.ComboBox26)
        Me.GroupBox20.Controls.Add(Me.TextBox24)
        Me.GroupBox20.Controls.Add(Me.ComboBox15)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        '
        'ComboBox54
        '
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {resources.GetString("ComboBox54.Items"), resources.GetString("ComboBox54.Items1"), resources.GetString("ComboBox54.Items2")})
        resources.ApplyResources(Me.ComboBox54, "ComboBox54")
        Me.ComboBox54.Name = "ComboBox54"
        '
        'ComboBox48
        '
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {resources.GetString("ComboBox48.Items"), resources.GetString("ComboBox48.Items1"), resources.GetString("ComboBox48.Items2"), resources.GetString("ComboBox48.Items3"), resources.GetString("ComboBox48.Items4"), resources.GetString("ComboBox48.Items5"), resources.GetString("ComboBox48.Items6"), resources.GetString("ComboBox48.Items7"), resources.GetString("ComboBox48.Items8"), resources.GetString("ComboBox48.Items9"), resources.GetString("ComboBox48.Items10"), resources.GetString("ComboBox48.Items11")})
        resources.ApplyResources(Me.ComboBox48, "ComboBox48")
        Me.ComboBox48.Name = "ComboBox48"
        '
        'ComboBox53
        '
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Items.AddRange(New Object() {resources.GetString("ComboBox53.Items"), resources.GetString("ComboBox53.Items1")})
        resources.ApplyResources(Me.ComboBox53, "ComboBox53")
        Me.ComboBox53.Name = "ComboBox53"
        '
        'ComboBox51
        '
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {resources.GetString("ComboBox51.Items"), resources.GetString("ComboBox51.Items1")})
        resources.ApplyResources(Me.ComboBox51, "ComboBox51")
        Me.ComboBox51.Name = "ComboBox51"
        '
        'ComboBox55
        '
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {resources.GetString("ComboBox55.Items"), resources.GetString("ComboBox55.Items1"), resources.GetString("ComboBox55.Items2")})
        resources.ApplyResources(Me.ComboBox55, "ComboBox55")
        Me.ComboBox55.Name = "ComboBox55"
        '
        'ComboBox50
        '
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {resources.GetString("ComboBox50.Items"), resources.GetString("ComboBox50.Items1")})
        resources.ApplyResources(Me.ComboBox50, "ComboBox50")
        Me.ComboBox50.Name = "ComboBox50"
        '
        'ComboBox52
        '
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {resources.GetString("ComboBox52.Items"), resources.GetString("ComboBox52.Items1"), resources.GetString("ComboBox52.Items2"), resources.GetString("ComboBox52.Items3")})
        resources.ApplyResources(Me.ComboBox52, "ComboBox52")
        Me.ComboBox52.Name = "ComboBox52"
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {resources.GetString("ComboBox27.Items"), resources.GetString("ComboBox27.Items1"), resources.GetString("ComboBox27.Items2"), resources.GetString("ComboBox27.Items3"), resources.GetString("ComboBox27.Items4"), resources.GetString("ComboBox27.Items5"), resources.GetString("ComboBox27.Items6"), resources.GetString("ComboBox27.Items7"), resources.GetString("ComboBox27.Items8"), resources.GetString("ComboBox27.Items9"), resources.GetString("ComboBox27.Items10"), resources.GetString("ComboBox27.Items11"), resources.GetString("ComboBox27.Items12"), resources.GetString("ComboBox27.Items13"), resources.GetString("ComboBox27.Items14"), resources.GetString("ComboBox27.Items15"), resources.GetString("ComboBox27.Items16"), resources.GetString("ComboBox27.Items17"), resources.GetString("ComboBox27.Items18"), resources.GetString("ComboBox27.Items19"), resources.GetString("ComboBox27.Items20"), resources.GetString("ComboBox27.Items21"), resources.GetString("ComboBox27.Items22"), resources.GetString("ComboBox27.Items23"), resources.GetString("ComboBox27.Items24"), resources.GetString("ComboBox27.Items25"), resources.GetString("ComboBox27.Items26"), resources.GetString("ComboBox27.Items27"), resources.GetString("ComboBox27.Items28"), resources.GetString("ComboBox27.Items29"), resources.GetString("ComboBox27.Items30"), resources.GetString("ComboBox27.Items31"), resources.GetString("ComboBox27.Items32"), resources.GetString("ComboBox27.Items33"), resources.GetString("ComboBox27.Items34"), resources.GetString("ComboBox27.Items35"), resources.GetString("ComboBox27.Items36"), resources.GetString("ComboBox27.Items37"), resources.GetString("ComboBox27.Items38"), resources.GetString("ComboBox27.Items39")})
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.Name = "ComboBox27"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'ComboBox31
        '
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {resources.GetString("ComboBox31.Items"), resources.GetString("ComboBox31.Items1"), resources.GetString("ComboBox31.Items2"), resources.GetString("ComboBox31.Items3"), resources.GetString("ComboBox31.Items4"), resources.GetString("ComboBox31.Items5"), resources.GetString("ComboBox31.Items6"), resources.GetString("ComboBox31.Items7"), resources.GetString("ComboBox31.Items8"), resources.GetString("ComboBox31.Items9"), resources.GetString("ComboBox31.Items10")})
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.Name = "ComboBox31"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'ComboBox40
        '
        Me.ComboBox40.FormattingEnabled = True
    End Sub

End Class
