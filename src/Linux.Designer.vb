Partial Class Linux
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux))
        '
        'Label111
        '
        Me.ToolTip1.SetToolTip(Me.Label111, resources.GetString("Label111.ToolTip"))
        '
        'ComboBox35
        '
        resources.ApplyResources(Me.ComboBox35, "ComboBox35")
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {resources.GetString("ComboBox35.Items"), resources.GetString("ComboBox35.Items1"), resources.GetString("ComboBox35.Items2"), resources.GetString("ComboBox35.Items3"), resources.GetString("ComboBox35.Items4"), resources.GetString("ComboBox35.Items5"), resources.GetString("ComboBox35.Items6"), resources.GetString("ComboBox35.Items7")})
        Me.ComboBox35.Name = "ComboBox35"
        Me.ToolTip1.SetToolTip(Me.ComboBox35, resources.GetString("ComboBox35.ToolTip"))
        '
        'ComboBox36
        '
        resources.ApplyResources(Me.ComboBox36, "ComboBox36")
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {resources.GetString("ComboBox36.Items"), resources.GetString("ComboBox36.Items1"), resources.GetString("ComboBox36.Items2")})
        Me.ComboBox36.Name = "ComboBox36"
        Me.ToolTip1.SetToolTip(Me.ComboBox36, resources.GetString("ComboBox36.ToolTip"))
        '
        'ComboBox37
        '
        resources.ApplyResources(Me.ComboBox37, "ComboBox37")
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {resources.GetString("ComboBox37.Items"), resources.GetString("ComboBox37.Items1"), resources.GetString("ComboBox37.Items2")})
        Me.ComboBox37.Name = "ComboBox37"
        Me.ToolTip1.SetToolTip(Me.ComboBox37, resources.GetString("ComboBox37.ToolTip"))
        '
        'ComboBox38
        '
        resources.ApplyResources(Me.ComboBox38, "ComboBox38")
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {resources.GetString("ComboBox38.Items"), resources.GetString("ComboBox38.Items1"), resources.GetString("ComboBox38.Items2"), resources.GetString("ComboBox38.Items3")})
        Me.ComboBox38.Name = "ComboBox38"
        Me.ToolTip1.SetToolTip(Me.ComboBox38, resources.GetString("ComboBox38.ToolTip"))
        '
        'ComboBox39
        '
        resources.ApplyResources(Me.ComboBox39, "ComboBox39")
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {resources.GetString("ComboBox39.Items"), resources.GetString("ComboBox39.Items1"), resources.GetString("ComboBox39.Items2"), resources.GetString("ComboBox39.Items3")})
        Me.ComboBox39.Name = "ComboBox39"
        Me.ToolTip1.SetToolTip(Me.ComboBox39, resources.GetString("ComboBox39.ToolTip"))
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.ComboBox28)
        Me.GroupBox1.Controls.Add(Me.Label109)
        Me.GroupBox1.Controls.Add(Me.Label113)
        Me.GroupBox1.Controls.Add(Me.Label114)
        Me.GroupBox1.Controls.Add(Me.Label115)
        Me.GroupBox1.Controls.Add(Me.Label118)
        Me.GroupBox1.Controls.Add(Me.ComboBox41)
        Me.GroupBox1.Controls.Add(Me.ComboBox42)
        Me.GroupBox1.Controls.Add(Me.ComboBox43)
        Me.GroupBox1.Controls.Add(Me.ComboBox44)
        Me.GroupBox1.Controls.Add(Me.CheckBox38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        Me.ToolTip1.SetToolTip(Me.Label76, resources.GetString("Label76.ToolTip"))
        '
        'ComboBox28
        '
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {resources.GetString("ComboBox28.Items"), resources.GetString("ComboBox28.Items1"), resources.GetString("ComboBox28.Items2"), resources.GetString("ComboBox28.Items3"), resources.GetString("ComboBox28.Items4"), resources.GetString("ComboBox28.Items5"), resources.GetString("ComboBox28.Items6"), resources.GetString("ComboBox28.Items7"), resources.GetString("ComboBox28.Items8"), resources.GetString("ComboBox28.Items9"), resources.GetString("ComboBox28.Items10"), resources.GetString("ComboBox28.Items11"), resources.GetString("ComboBox28.Items12"), resources.GetString("ComboBox28.Items13"), resources.GetString("ComboBox28.Items14"), resources.GetString("ComboBox28.Items15"), resources.GetString("ComboBox28.Items16"), resources.GetString("ComboBox28.Items17"), resources.GetString("ComboBox28.Items18"), resources.GetString("ComboBox28.Items19"), resources.GetString("ComboBox28.Items20"), resources.GetString("ComboBox28.Items21"), resources.GetString("ComboBox28.Items22"), resources.GetString("ComboBox28.Items23"), resources.GetString("ComboBox28.Items24"), resources.GetString("ComboBox28.Items25"), resources.GetString("ComboBox28.Items26"), resources.GetString("ComboBox28.Items27"), resources.GetString("ComboBox28.Items28"), resources.GetString("ComboBox28.Items29"), resources.GetString("ComboBox28.Items30"), resources.GetString("ComboBox28.Items31"), resources.GetString("ComboBox28.Items32"), resources.GetString("ComboBox28.Items33"), resources.GetString("ComboBox28.Items34"), resources.GetString("ComboBox28.Items35"), resources.GetString("ComboBox28.Items36"), resources.GetString("ComboBox28.Items37")})
        Me.ComboBox28.Name = "ComboBox28"
        Me.ToolTip1.SetToolTip(Me.ComboBox28, resources.GetString("ComboBox28.ToolTip"))
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.Name = "Label109"
        Me.ToolTip1.SetToolTip(Me.Label109, resources.GetString("Label109.ToolTip"))
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.Name = "Label113"
        Me.ToolTip1.SetToolTip(Me.Label113, resources.GetString("Label113.ToolTip"))
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.Name = "Label114"
        Me.ToolTip1.SetToolTip(Me.Label114, resources.GetString("Label114.ToolTip"))
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.Name = "Label115"
        Me.ToolTip1.SetToolTip(Me.Label115, resources.GetString("Label115.ToolTip"))
        '
        'Label118
        '
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.Name = "Label118"
        Me.ToolTip1.SetToolTip(Me.Label118, resources.GetString("Label118.ToolTip"))
        '
        'ComboBox41
        '
        resources.ApplyResources(Me.ComboBox41, "ComboBox41")
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {resources.GetString("ComboBox41.Items"), resources.GetString("ComboBox41.Items1"), resources.GetString("ComboBox41.Items2")})
        Me.ComboBox41.Name = "ComboBox41"
        Me.ToolTip1.SetToolTip(Me.ComboBox41, resources.GetString("ComboBox41.ToolTip"))
        '
        'ComboBox42
        '
        resources.ApplyResources(Me.ComboBox42, "ComboBox42")
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {resources.GetString("ComboBox42.Items"), resources.GetString("ComboBox42.Items1")})
        Me.ComboBox42.Name = "ComboBox42"
        Me.ToolTip1.SetToolTip(Me.ComboBox42, resources.GetString("ComboBox42.ToolTip"))
        '
        'ComboBox43
        '
        resources.ApplyResources(Me.ComboBox43, "ComboBox43")
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {resources.GetString("ComboBox43.Items"), resources.GetString("ComboBox43.Items1"), resources.GetString("ComboBox43.Items2"), resources.GetString("ComboBox43.Items3"), resources.GetString("ComboBox43.Items4"), resources.GetString("ComboBox43.Items5"), resources.GetString("ComboBox43.Items6"), resources.GetString("ComboBox43.Items7")})
        Me.ComboBox43.Name = "ComboBox43"
        Me.ToolTip1.SetToolTip(Me.ComboBox43, resources.GetString("ComboBox43.ToolTip"))
        '
        'ComboBox44
        '
        resources.ApplyResources(Me.ComboBox44, "ComboBox44")
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {resources.GetString("ComboBox44.Items"), resources.GetString("ComboBox44.Items1"), resources.GetString("ComboBox44.Items2")})
        Me.ComboBox44.Name = "ComboBox44"
        Me.ToolTip1.SetToolTip(Me.ComboBox44, resources.GetString("ComboBox44.ToolTip"))
        '
        'CheckBox38
        '
        resources.ApplyResources(Me.CheckBox38, "CheckBox38")
        Me.CheckBox38.Name = "CheckBox38"
        Me.ToolTip1.SetToolTip(Me.CheckBox38, resources.GetString("CheckBox38.ToolTip"))
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'Display
        '
        resources.ApplyResources(Me.Display, "Display")
        Me.Display.Controls.Add(Me.GroupBox7)
        Me.Display.Controls.Add(Me.GroupBox6)
        Me.Display.Controls.Add(Me.GroupBox8)
        Me.Display.Name = "Display"
        Me.ToolTip1.SetToolTip(Me.Display, resources.GetString("Display.ToolTip"))
        Me.Display.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.Label116)
        Me.GroupBox7.Controls.Add(Me.Label117)
        Me.GroupBox7.Controls.Add(Me.Label119)
        Me.GroupBox7.Controls.Add(Me.Label120)
        Me.GroupBox7.Controls.Add(Me.ComboBox78)
        Me.GroupBox7.Controls.Add(Me.Label121)
        Me.GroupBox7.Controls.Add(Me.ComboBox77)
        Me.GroupBox7.Controls.Add(Me.Label122)
        Me.GroupBox7.Controls.Add(Me.ComboBox74)
        Me.GroupBox7.Controls.Add(Me.Label123)
        Me.GroupBox7.Controls.Add(Me.ComboBox73)
        Me.GroupBox7.Controls.Add(Me.CheckBox9)
        Me.GroupBox7.Controls.Add(Me.ComboBox72)
        Me.GroupBox7.Controls.Add(Me.ComboBox71)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox7, resources.GetString("GroupBox7.ToolTip"))
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.Name = "Label116"
        Me.ToolTip1.SetToolTip(Me.Label116, resources.GetString("Label116.ToolTip"))
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.Name = "Label117"
        Me.ToolTip1.SetToolTip(Me.Label117, resources.GetString("Label117.ToolTip"))
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.Name = "Label119"
        Me.ToolTip1.SetToolTip(Me.Label119, resources.GetString("Label119.ToolTip"))
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.Name = "Label120"
        Me.ToolTip1.SetToolTip(Me.Label120, resources.GetString("Label120.ToolTip"))
        '
        'ComboBox78
        '
        resources.ApplyResources(Me.ComboBox78, "ComboBox78")
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Items.AddRange(New Object() {resources.GetString("ComboBox78.Items"), resources.GetString("ComboBox78.Items1"), resources.GetString("ComboBox78.Items2"), resources.GetString("ComboBox78.Items3")})
        Me.ComboBox78.Name = "ComboBox78"
        Me.ToolTip1.SetToolTip(Me.ComboBox78, resources.GetString("ComboBox78.ToolTip"))
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.Name = "Label121"
        Me.ToolTip1.SetToolTip(Me.Label121, resources.GetString("Label121.ToolTip"))
        '
        'ComboBox77
        '
        resources.ApplyResources(Me.ComboBox77, "ComboBox77")
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {resources.GetString("ComboBox77.Items"), resources.GetString("ComboBox77.Items1"), resources.GetString("ComboBox77.Items2"), resources.GetString("ComboBox77.Items3"), resources.GetString("ComboBox77.Items4")})
        Me.ComboBox77.Name = "ComboBox77"
        Me.ToolTip1.SetToolTip(Me.ComboBox77, resources.GetString("ComboBox77.ToolTip"))
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.Name = "Label122"
        Me.ToolTip1.SetToolTip(Me.Label122, resources.GetString("Label122.ToolTip"))
        '
        'ComboBox74
        '
        resources.ApplyResources(Me.ComboBox74, "ComboBox74")
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Items.AddRange(New Object() {resources.GetString("ComboBox74.Items"), resources.GetString("ComboBox74.Items1"), resources.GetString("ComboBox74.Items2"), resources.GetString("ComboBox74.Items3")})
        Me.ComboBox74.Name = "ComboBox74"
        Me.ToolTip1.SetToolTip(Me.ComboBox74, resources.GetString("ComboBox74.ToolTip"))
        '
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.Name = "Label123"
        Me.ToolTip1.SetToolTip(Me.Label123, resources.GetString("Label123.ToolTip"))
        '
        'ComboBox73
        '
        resources.ApplyResources(Me.ComboBox73, "ComboBox73")
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Items.AddRange(New Object() {resources.GetString("ComboBox73.Items"), resources.GetString("ComboBox73.Items1"), resources.GetString("ComboBox73.Items2"), resources.GetString("ComboBox73.Items3"), resources.GetString("ComboBox73.Items4")})
        Me.ComboBox73.Name = "ComboBox73"
        Me.ToolTip1.SetToolTip(Me.ComboBox73, resources.GetString("ComboBox73.ToolTip"))
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.Name = "CheckBox9"
        Me.ToolTip1.SetToolTip(Me.CheckBox9, resources.GetString("CheckBox9.ToolTip"))
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'ComboBox72
        '
        resources.ApplyResources(Me.ComboBox72, "ComboBox72")
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Items.AddRange(New Object() {resources.GetString("ComboBox72.Items"), resources.GetString("ComboBox72.Items1")})
        Me.ComboBox72.Name = "ComboBox72"
        Me.ToolTip1.SetToolTip(Me.ComboBox72, resources.GetString("ComboBox72.ToolTip"))
        '
        'ComboBox71
        '
        resources.ApplyResources(Me.ComboBox71, "ComboBox71")
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Items.AddRange(New Object() {resources.GetString("ComboBox71.Items"), resources.GetString("ComboBox71.Items1"), resources.GetString("ComboBox71.Items2"), resources.GetString("ComboBox71.Items3")})
        Me.ComboBox71.Name = "ComboBox71"
        Me.ToolTip1.SetToolTip(Me.ComboBox71, resources.GetString("ComboBox71.ToolTip"))
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.Label71)
        Me.GroupBox6.Controls.Add(Me.Label72)
        Me.GroupBox6.Controls.Add(Me.Label74)
        Me.GroupBox6.Controls.Add(Me.Label75)
        Me.GroupBox6.Controls.Add(Me.ComboBox26)
        Me.GroupBox6.Controls.Add(Me.ComboBox27)
        Me.GroupBox6.Controls.Add(Me.TextBox26)
        Me.GroupBox6.Controls.Add(Me.ComboBox45)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        Me.ToolTip1.SetToolTip(Me.Label71, resources.GetString("Label71.ToolTip"))
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Name = "Label72"
        Me.ToolTip1.SetToolTip(Me.Label72, resources.GetString("Label72.ToolTip"))
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Name = "Label74"
        Me.ToolTip1.SetToolTip(Me.Label74, resources.GetString("Label74.ToolTip"))
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Name = "Label75"
        Me.ToolTip1.SetToolTip(Me.Label75, resources.GetString("Label75.ToolTip"))
        '
        'ComboBox26
        '
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {resources.GetString("ComboBox26.Items"), resources.GetString("ComboBox26.Items1"), resources.GetString("ComboBox26.Items2"), resources.GetString("ComboBox26.Items3"), resources.GetString("ComboBox26.Items4"), resources.GetString("ComboBox26.Items5"), resources.GetString("ComboBox26.Items6"), resources.GetString("ComboBox26.Items7"), resources.GetString("ComboBox26.Items8")})
        Me.ComboBox26.Name = "ComboBox26"
        Me.ToolTip1.SetToolTip(Me.ComboBox26, resources.GetString("ComboBox26.ToolTip"))
        '
        'ComboBox27
        '
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {resources.GetString("ComboBox27.Items"), resources.GetString("ComboBox27.Items1"), resources.GetString("ComboBox27.Items2")})
        Me.ComboBox27.Name = "ComboBox27"
        Me.ToolTip1.SetToolTip(Me.ComboBox27, resources.GetString("ComboBox27.ToolTip"))
        '
        'TextBox26
        '
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        Me.ToolTip1.SetToolTip(Me.TextBox26, resources.GetString("TextBox26.ToolTip"))
        '
        'ComboBox45
        '
        resources.ApplyResources(Me.ComboBox45, "ComboBox45")
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {resources.GetString("ComboBox45.Items"), resources.GetString("ComboBox45.Items1"), resources.GetString("ComboBox45.Items2")})
        Me.ComboBox45.Name = "ComboBox45"
        Me.ToolTip1.SetToolTip(Me.ComboBox45, resources.GetString("ComboBox45.ToolTip"))
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.Label68)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.ComboBox24)
        Me.GroupBox8.Controls.Add(Me.TextBox22)
        Me.GroupBox8.Controls.Add(Me.TextBox25)
        Me.GroupBox8.Controls.Add(Me.Label124)
        Me.GroupBox8.Controls.Add(Me.Label93)
        Me.GroupBox8.Controls.Add(Me.ComboBox11)
        Me.GroupBox8.Controls.Add(Me.TextBox35)
        Me.GroupBox8.Controls.Add(Me.ComboBox156)
        Me.GroupBox8.Controls.Add(Me.Label94)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.ComboBox32)
        Me.GroupBox8.Controls.Add(Me.Label677)
        Me.GroupBox8.Controls.Add(Me.Button2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Name = "Label68"
        Me.ToolTip1.SetToolTip(Me.Label68, resources.GetString("Label68.ToolTip"))
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.Name = "Label70"
        Me.ToolTip1.SetToolTip(Me.Label70, resources.GetString("Label70.ToolTip"))
        '
        'ComboBox24
        '
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {resources.GetString("ComboBox24.Items"), resources.GetString("ComboBox24.Items1"), resources.GetString("ComboBox24.Items2"), resources.GetString("ComboBox24.Items3"), resources.GetString("ComboBox24.Items4"), resources.GetString("ComboBox24.Items5")})
        Me.ComboBox24.Name = "ComboBox24"
        Me.ToolTip1.SetToolTip(Me.ComboBox24, resources.GetString("ComboBox24.ToolTip"))
        '
        'TextBox22
        '
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.Name = "TextBox22"
        Me.ToolTip1.SetToolTip(Me.TextBox22, resources.GetString("TextBox22.ToolTip"))
        '
        'TextBox25
        '
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        Me.ToolTip1.SetToolTip(Me.TextBox25, resources.GetString("TextBox25.ToolTip"))
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.Name = "Label124"
        Me.ToolTip1.SetToolTip(Me.Label124, resources.GetString("Label124.ToolTip"))
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.Name = "Label93"
        Me.ToolTip1.SetToolTip(Me.Label93, resources.GetString("Label93.ToolTip"))
        '
        'ComboBox11
        '
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {resources.GetString("ComboBox11.Items"), resources.GetString("ComboBox11.Items1"), resources.GetString("ComboBox11.Items2")})
        Me.ComboBox11.Name = "ComboBox11"
        Me.ToolTip1.SetToolTip(Me.ComboBox11, resources.GetString("ComboBox11.ToolTip"))
        '
        'TextBox35
        '
        resources.ApplyResources(Me.TextBox35, "TextBox35")
        Me.TextBox35.Name = "TextBox35"
        Me.ToolTip1.SetToolTip(Me.TextBox35, resources.GetString("TextBox35.ToolTip"))
        '
        'ComboBox156
        '
        resources.ApplyResources(Me.ComboBox156, "ComboBox156")
        Me.ComboBox156.FormattingEnabled = True
        Me.ComboBox156.Items.AddRange(New Object() {resources.GetString("ComboBox156.Items"), resources.GetString("ComboBox156.Items1")})
        Me.ComboBox156.Name = "ComboBox156"
        Me.ToolTip1.SetToolTip(Me.ComboBox156, resources.GetString("ComboBox156.ToolTip"))
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.Name = "Label94"
        Me.ToolTip1.SetToolTip(Me.Label94, resources.GetString("Label94.ToolTip"))
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        Me.ToolTip1.SetToolTip(Me.Label42, resources.GetString("Label42.ToolTip"))
        '
        'ComboBox32
        '
        resources.ApplyResources(Me.ComboBox32, "ComboBox32")
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {resources.GetString("ComboBox32.Items"), resources.GetString("ComboBox32.Items1"), resources.GetString("ComboBox32.Items2"), resources.GetString("ComboBox32.Items3"), resources.GetString("ComboBox32.Items4"), resources.GetString("ComboBox32.Items5"), resources.GetString("ComboBox32.Items6"), resources.GetString("ComboBox32.Items7"), resources.GetString("ComboBox32.Items8"), resources.GetString("ComboBox32.Items9")})
        Me.ComboBox32.Name = "ComboBox32"
        Me.ToolTip1.SetToolTip(Me.ComboBox32, resources.GetString("ComboBox32.ToolTip"))
        '
        'Label677
        '
        resources.ApplyResources(Me.Label677, "Label677")
        Me.Label677.Name = "Label677"
        Me.ToolTip1.SetToolTip(Me.Label677, resources.GetString("Label677.ToolTip"))
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Time
        '
        resources.ApplyResources(Me.Time, "Time")
        Me.Time.Controls.Add(Me.GroupBox22)
        Me.Time.Controls.Add(Me.GroupBox20)
        Me.Time.Name = "Time"
        Me.ToolTip1.SetToolTip(Me.Time, resources.GetString("Time.ToolTip"))
        Me.Time.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Controls.Add(Me.Label234)
        Me.GroupBox22.Controls.Add(Me.Label233)
        Me.GroupBox22.Controls.Add(Me.Label232)
        Me.GroupBox22.Controls.Add(Me.ComboBox86)
        Me.GroupBox22.Controls.Add(Me.Label146)
        Me.GroupBox22.Controls.Add(Me.Label147)
        Me.GroupBox22.Controls.Add(Me.ComboBox87)
        Me.GroupBox22.Controls.Add(Me.ComboBox88)
        Me.GroupBox22.Controls.Add(Me.ComboBox89)
        Me.GroupBox22.Controls.Add(Me.Label149)
        Me.GroupBox22.Controls.Add(Me.ComboBox90)
        Me.GroupBox22.Controls.Add(Me.Label150)
        Me.GroupBox22.Controls.Add(Me.ComboBox91)
        Me.GroupBox22.Controls.Add(Me.ComboBox92)
        Me.GroupBox22.Controls.Add(Me.ComboBox93)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox22, resources.GetString("GroupBox22.ToolTip"))
        '
        'Label234
        '
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.Name = "Label234"
        Me.ToolTip1.SetToolTip(Me.Label234, resources.GetString("Label234.ToolTip"))
        '
        'Label233
        '
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.Name = "Label233"
        Me.ToolTip1.SetToolTip(Me.Label233, resources.GetString("Label233.ToolTip"))
        '
        'Label232
        '
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.Name = "Label232"
        Me.ToolTip1.SetToolTip(Me.Label232, resources.GetString("Label232.ToolTip"))
        '
        'ComboBox86
        '
        resources.ApplyResources(Me.ComboBox86, "ComboBox86")
        Me.ComboBox86.FormattingEnabled = True
        Me.ComboBox86.Items.AddRange(New Object() {resources.GetString("ComboBox86.Items"), resources.GetString("ComboBox86.Items1"), resources.GetString("ComboBox86.Items2"), resources.GetString("ComboBox86.Items3"), resources.GetString("ComboBox86.Items4"), resources.GetString("ComboBox86.Items5"), resources.GetString("ComboBox86.Items6"), resources.GetString("ComboBox86.Items7"), resources.GetString("ComboBox86.Items8"), resources.GetString("ComboBox86.Items9"), resources.GetString("ComboBox86.Items10"), resources.GetString("ComboBox86.Items11"), resources.GetString("ComboBox86.Items12"), resources.GetString("ComboBox86.Items13"), resources.GetString("ComboBox86.Items14"), resources.GetString("ComboBox86.Items15"), resources.GetString("ComboBox86.Items16"), resources.GetString("ComboBox86.Items17"), resources.GetString("ComboBox86.Items18"), resources.GetString("ComboBox86.Items19"), resources.GetString("ComboBox86.Items20"), resources.GetString("ComboBox86.Items21"), resources.GetString("ComboBox86.Items22"), resources.GetString("ComboBox86.Items23"), resources.GetString("ComboBox86.Items24"), resources.GetString("ComboBox86.Items25"), resources.GetString("ComboBox86.Items26"), resources.GetString("ComboBox86.Items27"), resources.GetString("ComboBox86.Items28"), resources.GetString("ComboBox86.Items29"), resources.GetString("ComboBox86.Items30"), resources.GetString("ComboBox86.Items31"), resources.GetString("ComboBox86.Items32"), resources.GetString("ComboBox86.Items33"), resources.GetString("ComboBox86.Items34"), resources.GetString("ComboBox86.Items35"), resources.GetString("ComboBox86.Items36"), resources.GetString("ComboBox86.Items37"), resources.GetString("ComboBox86.Items38"), resources.GetString("ComboBox86.Items39"), resources.GetString("ComboBox86.Items40"), resources.GetString("ComboBox86.Items41"), resources.GetString("ComboBox86.Items42"), resources.GetString("ComboBox86.Items43"), resources.GetString("ComboBox86.Items44"), resources.GetString("ComboBox86.Items45"), resources.GetString("ComboBox86.Items46"), resources.GetString("ComboBox86.Items47"), resources.GetString("ComboBox86.Items48"), resources.GetString("ComboBox86.Items49"), resources.GetString("ComboBox86.Items50"), resources.GetString("ComboBox86.Items51"), resources.GetString("ComboBox86.Items52"), resources.GetString("ComboBox86.Items53"), resources.GetString("ComboBox86.Items54"), resources.GetString("ComboBox86.Items55"), resources.GetString("ComboBox86.Items56"), resources.GetString("ComboBox86.Items57"), resources.GetString("ComboBox86.Items58"), resources.GetString("ComboBox86.Items59"), resources.GetString("ComboBox86.Items60"), resources.GetString("ComboBox86.Items61"), resources.GetString("ComboBox86.Items62"), resources.GetString("ComboBox86.Items63"), resources.GetString("ComboBox86.Items64"), resources.GetString("ComboBox86.Items65"), resources.GetString("ComboBox86.Items66"), resources.GetString("ComboBox86.Items67")})
        Me.ComboBox86.Name = "ComboBox86"
        Me.ToolTip1.SetToolTip(Me.ComboBox86, resources.GetString("ComboBox86.ToolTip"))
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.Name = "Label146"
        Me.ToolTip1.SetToolTip(Me.Label146, resources.GetString("Label146.ToolTip"))
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.Name = "Label147"
        Me.ToolTip1.SetToolTip(Me.Label147, resources.GetString("Label147.ToolTip"))
        '
        'ComboBox87
        '
        resources.ApplyResources(Me.ComboBox87, "ComboBox87")
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Items.AddRange(New Object() {resources.GetString("ComboBox87.Items"), resources.GetString("ComboBox87.Items1"), resources.GetString("ComboBox87.Items2"), resources.GetString("ComboBox87.Items3"), resources.GetString("ComboBox87.Items4"), resources.GetString("ComboBox87.Items5"), resources.GetString("ComboBox87.Items6"), resources.GetString("ComboBox87.Items7"), resources.GetString("ComboBox87.Items8"), resources.GetString("ComboBox87.Items9"), resources.GetString("ComboBox87.Items10"), resources.GetString("ComboBox87.Items11"), resources.GetString("ComboBox87.Items12"), resources.GetString("ComboBox87.Items13"), resources.GetString("ComboBox87.Items14"), resources.GetString("ComboBox87.Items15"), resources.GetString("ComboBox87.Items16"), resources.GetString("ComboBox87.Items17"), resources.GetString("ComboBox87.Items18"), resources.GetString("ComboBox87.Items19"), resources.GetString("ComboBox87.Items20"), resources.GetString("ComboBox87.Items21"), resources.GetString("ComboBox87.Items22"), resources.GetString("ComboBox87.Items23"), resources.GetString("ComboBox87.Items24"), resources.GetString("ComboBox87.Items25"), resources.GetString("ComboBox87.Items26"), resources.GetString("ComboBox87.Items27"), resources.GetString("ComboBox87.Items28"), resources.GetString("ComboBox87.Items29"), resources.GetString("ComboBox87.Items30"), resources.GetString("ComboBox87.Items31"), resources.GetString("ComboBox87.Items32"), resources.GetString("ComboBox87.Items33"), resources.GetString("ComboBox87.Items34"), resources.GetString("ComboBox87.Items35"), resources.GetString("ComboBox87.Items36"), resources.GetString("ComboBox87.Items37"), resources.GetString("ComboBox87.Items38"), resources.GetString("ComboBox87.Items39"), resources.GetString("ComboBox87.Items40"), resources.GetString("ComboBox87.Items41"), resources.GetString("ComboBox87.Items42"), resources.GetString("ComboBox87.Items43"), resources.GetString("ComboBox87.Items44"), resources.GetString("ComboBox87.Items45"), resources.GetString("ComboBox87.Items46"), resources.GetString("ComboBox87.Items47"), resources.GetString("ComboBox87.Items48"), resources.GetString("ComboBox87.Items49"), resources.GetString("ComboBox87.Items50"), resources.GetString("ComboBox87.Items51"), resources.GetString("ComboBox87.Items52"), resources.GetString("ComboBox87.Items53"), resources.GetString("ComboBox87.Items54"), resources.GetString("ComboBox87.Items55"), resources.GetString("ComboBox87.Items56"), resources.GetString("ComboBox87.Items57"), resources.GetString("ComboBox87.Items58"), resources.GetString("ComboBox87.Items59"), resources.GetString("ComboBox87.Items60"), resources.GetString("ComboBox87.Items61"), resources.GetString("ComboBox87.Items62"), resources.GetString("ComboBox87.Items63"), resources.GetString("ComboBox87.Items64"), resources.GetString("ComboBox87.Items65"), resources.GetString("ComboBox87.Items66"), resources.GetString("ComboBox87.Items67")})
        Me.ComboBox87.Name = "ComboBox87"
        Me.ToolTip1.SetToolTip(Me.ComboBox87, resources.GetString("ComboBox87.ToolTip"))
        '
        'ComboBox88
        '
        resources.ApplyResources(Me.ComboBox88, "ComboBox88")
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Items.AddRange(New Object() {resources.GetString("ComboBox88.Items"), resources.GetString("ComboBox88.Items1"), resources.GetString("ComboBox88.Items2"), resources.GetString("ComboBox88.Items3"), resources.GetString("ComboBox88.Items4"), resources.GetString("ComboBox88.Items5"), resources.GetString("ComboBox88.Items6")})
        Me.ComboBox88.Name = "ComboBox88"
        Me.ToolTip1.SetToolTip(Me.ComboBox88, resources.GetString("ComboBox88.ToolTip"))
        '
        'ComboBox89
        '
        resources.ApplyResources(Me.ComboBox89, "ComboBox89")
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Items.AddRange(New Object() {resources.GetString("ComboBox89.Items"), resources.GetString("ComboBox89.Items1"), resources.GetString("ComboBox89.Items2"), resources.GetString("ComboBox89.Items3"), resources.GetString("ComboBox89.Items4")})
        Me.ComboBox89.Name = "ComboBox89"
        Me.ToolTip1.SetToolTip(Me.ComboBox89, resources.GetString("ComboBox89.ToolTip"))
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.Name = "Label149"
        Me.ToolTip1.SetToolTip(Me.Label149, resources.GetString("Label149.ToolTip"))
        '
        'ComboBox90
        '
        resources.ApplyResources(Me.ComboBox90, "ComboBox90")
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Items.AddRange(New Object() {resources.GetString("ComboBox90.Items"), resources.GetString("ComboBox90.Items1"), resources.GetString("ComboBox90.Items2"), resources.GetString("ComboBox90.Items3"), resources.GetString("ComboBox90.Items4"), resources.GetString("ComboBox90.Items5"), resources.GetString("ComboBox90.Items6")})
        Me.ComboBox90.Name = "ComboBox90"
        Me.ToolTip1.SetToolTip(Me.ComboBox90, resources.GetString("ComboBox90.ToolTip"))
        '
        'Label150
        '
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.Name = "Label150"
        Me.ToolTip1.SetToolTip(Me.Label150, resources.GetString("Label150.ToolTip"))
        '
        'ComboBox91
        '
        resources.ApplyResources(Me.ComboBox91, "ComboBox91")
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {resources.GetString("ComboBox91.Items"), resources.GetString("ComboBox91.Items1"), resources.GetString("ComboBox91.Items2"), resources.GetString("ComboBox91.Items3"), resources.GetString("ComboBox91.Items4")})
        Me.ComboBox91.Name = "ComboBox91"
        Me.ToolTip1.SetToolTip(Me.ComboBox91, resources.GetString("ComboBox91.ToolTip"))
        '
        'ComboBox92
        '
        resources.ApplyResources(Me.ComboBox92, "ComboBox92")
        Me.ComboBox92.FormattingEnabled = True
        Me.ComboBox92.Items.AddRange(New Object() {resources.GetString("ComboBox92.Items"), resources.GetString("ComboBox92.Items1"), resources.GetString("ComboBox92.Items2"), resources.GetString("ComboBox92.Items3"), resources.GetString("ComboBox92.Items4"), resources.GetString("ComboBox92.Items5"), resources.GetString("ComboBox92.Items6"), resources.GetString("ComboBox92.Items7"), resources.GetString("ComboBox92.Items8"), resources.GetString("ComboBox92.Items9"), resources.GetString("ComboBox92.Items10"), resources.GetString("ComboBox92.Items11")})
        Me.ComboBox92.Name = "ComboBox92"
        Me.ToolTip1.SetToolTip(Me.ComboBox92, resources.GetString("ComboBox92.ToolTip"))
        '
        'ComboBox93
        '
        resources.ApplyResources(Me.ComboBox93, "ComboBox93")
        Me.ComboBox93.FormattingEnabled = True
        Me.ComboBox93.Items.AddRange(New Object() {resources.GetString("ComboBox93.Items"), resources.GetString("ComboBox93.Items1"), resources.GetString("ComboBox93.Items2"), resources.GetString("ComboBox93.Items3"), resources.GetString("ComboBox93.Items4"), resources.GetString("ComboBox93.Items5"), resources.GetString("ComboBox93.Items6"), resources.GetString("ComboBox93.Items7"), resources.GetString("ComboBox93.Items8"), resources.GetString("ComboBox93.Items9"), resources.GetString("ComboBox93.Items10"), resources.GetString("ComboBox93.Items11")})
        Me.ComboBox93.Name = "ComboBox93"
        Me.ToolTip1.SetToolTip(Me.ComboBox93, resources.GetString("ComboBox93.ToolTip"))
        '
        'GroupBox20
        '
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Controls.Add(Me.Label56)
        Me.GroupBox20.Controls.Add(Me.Label57)
        Me.GroupBox20.Controls.Add(Me.ComboBox13)
        Me.GroupBox20.Controls.Add(Me.Label145)
        Me.GroupBox20.Controls.Add(Me.ComboBox85)
        Me.GroupBox20.Controls.Add(Me.TextBox24)
        Me.GroupBox20.Controls.Add(Me.Label148)
        Me.GroupBox20.Controls.Add(Me.CheckBox17)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox20, resources.GetString("GroupBox20.ToolTip"))
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        Me.ToolTip1.SetToolTip(Me.Label56, resources.GetString("Label56.ToolTip"))
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        Me.ToolTip1.SetToolTip(Me.Label57, resources.GetString("Label57.ToolTip"))
        '
        'ComboBox13
        '
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1")})
        Me.ComboBox13.Name = "ComboBox13"
        Me.ToolTip1.SetToolTip(Me.ComboBox13, resources.GetString("ComboBox13.ToolTip"))
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.Name = "Label145"
        Me.ToolTip1.SetToolTip(Me.Label145, resources.GetString("Label145.ToolTip"))
        '
        'ComboBox85
        '
        resources.ApplyResources(Me.ComboBox85, "ComboBox85")
        Me.ComboBox85.FormattingEnabled = True
        Me.ComboBox85.Items.AddRange(New Object() {resources.GetString("ComboBox85.Items"), resources.GetString("ComboBox85.Items1"), resources.GetString("ComboBox85.Items2"), resources.GetString("ComboBox85.Items3"), resources.GetString("ComboBox85.Items4"), resources.GetString("ComboBox85.Items5"), resources.GetString("ComboBox85.Items6"), resources.GetString("ComboBox85.Items7"), resources.GetString("ComboBox85.Items8"), resources.GetString("ComboBox85.Items9"), resources.GetString("ComboBox85.Items10"), resources.GetString("ComboBox85.Items11"), resources.GetString("ComboBox85.Items12"), resources.GetString("ComboBox85.Items13"), resources.GetString("ComboBox85.Items14"), resources.GetString("ComboBox85.Items15"), resources.GetString("ComboBox85.Items16"), resources.GetString("ComboBox85.Items17"), resources.GetString("ComboBox85.Items18"), resources.GetString("ComboBox85.Items19"), resources.GetString("ComboBox85.Items20"), resources.GetString("ComboBox85.Items21"), resources.GetString("ComboBox85.Items22"), resources.GetString("ComboBox85.Items23"), resources.GetString("ComboBox85.Items24"), resources.GetString("ComboBox85.Items25"), resources.GetString("ComboBox85.Items26"), resources.GetString("ComboBox85.Items27"), resources.GetString("ComboBox85.Items28"), resources.GetString("ComboBox85.Items29"), resources.GetString("ComboBox85.Items30"), resources.GetString("ComboBox85.Items31"), resources.GetString("ComboBox85.Items32"), resources.GetString("ComboBox85.Items33"), resources.GetString("ComboBox85.Items34"), resources.GetString("ComboBox85.Items35"), resources.GetString("ComboBox85.Items36"), resources.GetString("ComboBox85.Items37"), resources.GetString("ComboBox85.Items38"), resources.GetString("ComboBox85.Items39"), resources.GetString("ComboBox85.Items40"), resources.GetString("ComboBox85.Items41"), resources.GetString("ComboBox85.Items42"), resources.GetString("ComboBox85.Items43"), resources.GetString("ComboBox85.Items44"), resources.GetString("ComboBox85.Items45"), resources.GetString("ComboBox85.Items46"), resources.GetString("ComboBox85.Items47"), resources.GetString("ComboBox85.Items48"), resources.GetString("ComboBox85.Items49"), resources.GetString("ComboBox85.Items50")})
        Me.ComboBox85.Name = "ComboBox85"
        Me.ToolTip1.SetToolTip(Me.ComboBox85, resources.GetString("ComboBox85.ToolTip"))
        '
        'TextBox24
        '
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        Me.ToolTip1.SetToolTip(Me.TextBox24, resources.GetString("TextBox24.ToolTip"))
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.Name = "Label148"
        Me.ToolTip1.SetToolTip(Me.Label148, resources.GetString("Label148.ToolTip"))
        '
        'CheckBox17
        '
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.Name = "CheckBox17"
        Me.ToolTip1.SetToolTip(Me.CheckBox17, resources.GetString("CheckBox17.ToolTip"))
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'Network
        '
        resources.ApplyResources(Me.Network, "Network")
        Me.Network.Controls.Add(Me.TabControl4)
        Me.Network.Name = "Network"
        Me.ToolTip1.SetToolTip(Me.Network, resources.GetString("Network.ToolTip"))
        Me.Network.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        resources.ApplyResources(Me.TabControl4, "TabControl4")
        Me.TabControl4.Controls.Add(Me.TabPage4)
        Me.TabControl4.Controls.Add(Me.TabPage5)
        Me.TabControl4.Controls.Add(Me.TabPage6)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl4, resources.GetString("TabControl4.ToolTip"))
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Name = "TabPage4"
        Me.ToolTip1.SetToolTip(Me.TabPage4, resources.GetString("TabPage4.ToolTip"))
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Controls.Add(Me.ComboBox2)
        Me.GroupBox11.Controls.Add(Me.Label133)
        Me.GroupBox11.Controls.Add(Me.TextBox51)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.TextBox5)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox11, resources.GetString("GroupBox11.ToolTip"))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'ComboBox2
        '
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3"), resources.GetString("ComboBox2.Items4")})
        Me.ComboBox2.Name = "ComboBox2"
        Me.ToolTip1.SetToolTip(Me.ComboBox2, resources.GetString("ComboBox2.ToolTip"))
        '
        'Label133
        '
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.Name = "Label133"
        Me.ToolTip1.SetToolTip(Me.Label133, resources.GetString("Label133.ToolTip"))
        '
        'TextBox51
        '
        resources.ApplyResources(Me.TextBox51, "TextBox51")
        Me.TextBox51.Name = "TextBox51"
        Me.ToolTip1.SetToolTip(Me.TextBox51, resources.GetString("TextBox51.ToolTip"))
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        Me.ToolTip1.SetToolTip(Me.Label30, resources.GetString("Label30.ToolTip"))
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        Me.ToolTip1.SetToolTip(Me.TextBox5, resources.GetString("TextBox5.ToolTip"))
        '
        'GroupBox13
        '
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.TextBox6)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.ComboBox10)
        Me.GroupBox13.Controls.Add(Me.CheckBox222)
        Me.GroupBox13.Controls.Add(Me.Label678)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox13, resources.GetString("GroupBox13.ToolTip"))
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        Me.ToolTip1.SetToolTip(Me.TextBox6, resources.GetString("TextBox6.ToolTip"))
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'ComboBox10
        '
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {resources.GetString("ComboBox10.Items"), resources.GetString("ComboBox10.Items1"), resources.GetString("ComboBox10.Items2")})
        Me.ComboBox10.Name = "ComboBox10"
        Me.ToolTip1.SetToolTip(Me.ComboBox10, resources.GetString("ComboBox10.ToolTip"))
        '
        'CheckBox222
        '
        resources.ApplyResources(Me.CheckBox222, "CheckBox222")
        Me.CheckBox222.Name = "CheckBox222"
        Me.ToolTip1.SetToolTip(Me.CheckBox222, resources.GetString("CheckBox222.ToolTip"))
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'Label678
        '
        resources.ApplyResources(Me.Label678, "Label678")
        Me.Label678.Name = "Label678"
        Me.ToolTip1.SetToolTip(Me.Label678, resources.GetString("Label678.ToolTip"))
        '
        'GroupBox14
        '
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Controls.Add(Me.Label27)
        Me.GroupBox14.Controls.Add(Me.TextBox8)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox14, resources.GetString("GroupBox14.ToolTip"))
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        Me.ToolTip1.SetToolTip(Me.TextBox8, resources.GetString("TextBox8.ToolTip"))
        '
        'TabPage5
        '
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Controls.Add(Me.GroupBox21)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Name = "TabPage5"
        Me.ToolTip1.SetToolTip(Me.TabPage5, resources.GetString("TabPage5.ToolTip"))
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Controls.Add(Me.TextBox39)
        Me.GroupBox21.Controls.Add(Me.TextBox37)
        Me.GroupBox21.Controls.Add(Me.Label132)
        Me.GroupBox21.Controls.Add(Me.Label130)
        Me.GroupBox21.Controls.Add(Me.CheckBox4)
        Me.GroupBox21.Controls.Add(Me.Label16)
        Me.GroupBox21.Controls.Add(Me.TextBox10)
        Me.GroupBox21.Controls.Add(Me.Label17)
        Me.GroupBox21.Controls.Add(Me.Label7)
        Me.GroupBox21.Controls.Add(Me.CheckBox221)
        Me.GroupBox21.Controls.Add(Me.ComboBox47)
        Me.GroupBox21.Controls.Add(Me.CheckBox220)
        Me.GroupBox21.Controls.Add(Me.Label69)
        Me.GroupBox21.Controls.Add(Me.Label8)
        Me.GroupBox21.Controls.Add(Me.Label104)
        Me.GroupBox21.Controls.Add(Me.TextBox38)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox21, resources.GetString("GroupBox21.ToolTip"))
        '
        'TextBox39
        '
        resources.ApplyResources(Me.TextBox39, "TextBox39")
        Me.TextBox39.Name = "TextBox39"
        Me.ToolTip1.SetToolTip(Me.TextBox39, resources.GetString("TextBox39.ToolTip"))
        '
        'TextBox37
        '
        resources.ApplyResources(Me.TextBox37, "TextBox37")
        Me.TextBox37.Name = "TextBox37"
        Me.ToolTip1.SetToolTip(Me.TextBox37, resources.GetString("TextBox37.ToolTip"))
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.Name = "Label132"
        Me.ToolTip1.SetToolTip(Me.Label132, resources.GetString("Label132.ToolTip"))
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.Name = "Label130"
        Me.ToolTip1.SetToolTip(Me.Label130, resources.GetString("Label130.ToolTip"))
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Name = "CheckBox4"
        Me.ToolTip1.SetToolTip(Me.CheckBox4, resources.GetString("CheckBox4.ToolTip"))
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        Me.ToolTip1.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        '
        'TextBox10
        '
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        Me.ToolTip1.SetToolTip(Me.TextBox10, resources.GetString("TextBox10.ToolTip"))
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        Me.ToolTip1.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'CheckBox221
        '
        resources.ApplyResources(Me.CheckBox221, "CheckBox221")
        Me.CheckBox221.Name = "CheckBox221"
        Me.ToolTip1.SetToolTip(Me.CheckBox221, resources.GetString("CheckBox221.ToolTip"))
        Me.CheckBox221.UseVisualStyleBackColor = True
        '
        'ComboBox47
        '
        resources.ApplyResources(Me.ComboBox47, "ComboBox47")
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {resources.GetString("ComboBox47.Items"), resources.GetString("ComboBox47.Items1")})
        Me.ComboBox47.Name = "ComboBox47"
        Me.ToolTip1.SetToolTip(Me.ComboBox47, resources.GetString("ComboBox47.ToolTip"))
        '
        'CheckBox220
        '
        resources.ApplyResources(Me.CheckBox220, "CheckBox220")
        Me.CheckBox220.Name = "CheckBox220"
        Me.ToolTip1.SetToolTip(Me.CheckBox220, resources.GetString("CheckBox220.ToolTip"))
        Me.CheckBox220.UseVisualStyleBackColor = True
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.Name = "Label69"
        Me.ToolTip1.SetToolTip(Me.Label69, resources.GetString("Label69.ToolTip"))
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.Name = "Label104"
        Me.ToolTip1.SetToolTip(Me.Label104, resources.GetString("Label104.ToolTip"))
        '
        'TextBox38
        '
        resources.ApplyResources(Me.TextBox38, "TextBox38")
        Me.TextBox38.Name = "TextBox38"
        Me.ToolTip1.SetToolTip(Me.TextBox38, resources.GetString("TextBox38.ToolTip"))
        '
        'GroupBox9
        '
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        End Sub

End Class
