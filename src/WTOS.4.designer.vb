Partial Class WTOS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WTOS))

        Me.GroupBox35.Controls.Add(Me.CheckBox127)
        resources.ApplyResources(Me.GroupBox35, "GroupBox35")
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.TabStop = False
        '
        'CheckBox140
        '
        resources.ApplyResources(Me.CheckBox140, "CheckBox140")
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox139
        '
        resources.ApplyResources(Me.CheckBox139, "CheckBox139")
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        resources.ApplyResources(Me.NumericUpDown2, "NumericUpDown2")
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        '
        'CheckBox138
        '
        resources.ApplyResources(Me.CheckBox138, "CheckBox138")
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3"), resources.GetString("ComboBox2.Items4")})
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.Name = "ComboBox2"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TextBox50
        '
        resources.ApplyResources(Me.TextBox50, "TextBox50")
        Me.TextBox50.Name = "TextBox50"
        '
        'TextBox51
        '
        resources.ApplyResources(Me.TextBox51, "TextBox51")
        Me.TextBox51.Name = "TextBox51"
        '
        'CheckBox126
        '
        resources.ApplyResources(Me.CheckBox126, "CheckBox126")
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox127
        '
        resources.ApplyResources(Me.CheckBox127, "CheckBox127")
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TextBox118)
        Me.GroupBox15.Controls.Add(Me.TextBox117)
        Me.GroupBox15.Controls.Add(Me.Label365)
        Me.GroupBox15.Controls.Add(Me.Label364)
        Me.GroupBox15.Controls.Add(Me.CheckBox141)
        Me.GroupBox15.Controls.Add(Me.Label363)
        Me.GroupBox15.Controls.Add(Me.Label326)
        Me.GroupBox15.Controls.Add(Me.CheckBox122)
        Me.GroupBox15.Controls.Add(Me.ComboBox80)
        Me.GroupBox15.Controls.Add(Me.ComboBox79)
        Me.GroupBox15.Controls.Add(Me.Label322)
        Me.GroupBox15.Controls.Add(Me.Label321)
        Me.GroupBox15.Controls.Add(Me.Label177)
        Me.GroupBox15.Controls.Add(Me.Label198)
        Me.GroupBox15.Controls.Add(Me.Label194)
        Me.GroupBox15.Controls.Add(Me.TextBox9)
        Me.GroupBox15.Controls.Add(Me.TextBox13)
        Me.GroupBox15.Controls.Add(Me.Label9)
        Me.GroupBox15.Controls.Add(Me.TextBox38)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'TextBox118
        '
        resources.ApplyResources(Me.TextBox118, "TextBox118")
        Me.TextBox118.Name = "TextBox118"
        '
        'TextBox117
        '
        resources.ApplyResources(Me.TextBox117, "TextBox117")
        Me.TextBox117.Name = "TextBox117"
        '
        'CheckBox141
        '
        resources.ApplyResources(Me.CheckBox141, "CheckBox141")
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'Label326
        '
        resources.ApplyResources(Me.Label326, "Label326")
        Me.Label326.Name = "Label326"
        '
        'CheckBox122
        '
        resources.ApplyResources(Me.CheckBox122, "CheckBox122")
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'ComboBox80
        '
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {resources.GetString("ComboBox80.Items"), resources.GetString("ComboBox80.Items1"), resources.GetString("ComboBox80.Items2"), resources.GetString("ComboBox80.Items3"), resources.GetString("ComboBox80.Items4"), resources.GetString("ComboBox80.Items5")})
        resources.ApplyResources(Me.ComboBox80, "ComboBox80")
        Me.ComboBox80.Name = "ComboBox80"
        '
        'ComboBox79
        '
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {resources.GetString("ComboBox79.Items"), resources.GetString("ComboBox79.Items1")})
        resources.ApplyResources(Me.ComboBox79, "ComboBox79")
        Me.ComboBox79.Name = "ComboBox79"
        '
        'Label177
        '
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.Transparent
        Me.Label177.Name = "Label177"
        '
        'TextBox9
        '
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        '
        'TextBox13
        '
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        '
        'TextBox38
        '
        resources.ApplyResources(Me.TextBox38, "TextBox38")
        Me.TextBox38.Name = "TextBox38"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ComboBox87)
        Me.GroupBox14.Controls.Add(Me.Label367)
        Me.GroupBox14.Controls.Add(Me.TextBox115)
        Me.GroupBox14.Controls.Add(Me.Label348)
        Me.GroupBox14.Controls.Add(Me.CheckBox112)
        Me.GroupBox14.Controls.Add(Me.ComboBox74)
        Me.GroupBox14.Controls.Add(Me.TextBox100)
        Me.GroupBox14.Controls.Add(Me.Label303)
        Me.GroupBox14.Controls.Add(Me.Label291)
        Me.GroupBox14.Controls.Add(Me.CheckBox101)
        Me.GroupBox14.Controls.Add(Me.ComboBox73)
        Me.GroupBox14.Controls.Add(Me.Label287)
        Me.GroupBox14.Controls.Add(Me.TextBox72)
        Me.GroupBox14.Controls.Add(Me.Label286)
        Me.GroupBox14.Controls.Add(Me.CheckBox86)
        Me.GroupBox14.Controls.Add(Me.Label216)
        Me.GroupBox14.Controls.Add(Me.Label217)
        Me.GroupBox14.Controls.Add(Me.Label7)
        Me.GroupBox14.Controls.Add(Me.Label8)
        Me.GroupBox14.Controls.Add(Me.TextBox5)
        Me.GroupBox14.Controls.Add(Me.Label65)
        Me.GroupBox14.Controls.Add(Me.Label66)
        Me.GroupBox14.Controls.Add(Me.CheckBox41)
        Me.GroupBox14.Controls.Add(Me.CheckBox23)
        Me.GroupBox14.Controls.Add(Me.Label122)
        Me.GroupBox14.Controls.Add(Me.CheckBox24)
        Me.GroupBox14.Controls.Add(Me.Label67)
        Me.GroupBox14.Controls.Add(Me.ComboBox23)
        Me.GroupBox14.Controls.Add(Me.ComboBox47)
        Me.GroupBox14.Controls.Add(Me.Label130)
        Me.GroupBox14.Controls.Add(Me.CheckBox8)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'ComboBox87
        '
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Items.AddRange(New Object() {resources.GetString("ComboBox87.Items"), resources.GetString("ComboBox87.Items1")})
        resources.ApplyResources(Me.ComboBox87, "ComboBox87")
        Me.ComboBox87.Name = "ComboBox87"
        '
        'TextBox115
        '
        resources.ApplyResources(Me.TextBox115, "TextBox115")
        Me.TextBox115.Name = "TextBox115"
        '
        'CheckBox112
        '
        resources.ApplyResources(Me.CheckBox112, "CheckBox112")
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'ComboBox74
        '
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Items.AddRange(New Object() {resources.GetString("ComboBox74.Items"), resources.GetString("ComboBox74.Items1")})
        resources.ApplyResources(Me.ComboBox74, "ComboBox74")
        Me.ComboBox74.Name = "ComboBox74"
        '
        'TextBox100
        '
        resources.ApplyResources(Me.TextBox100, "TextBox100")
        Me.TextBox100.Name = "TextBox100"
        '
        'CheckBox101
        '
        resources.ApplyResources(Me.CheckBox101, "CheckBox101")
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'ComboBox73
        '
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Items.AddRange(New Object() {resources.GetString("ComboBox73.Items"), resources.GetString("ComboBox73.Items1"), resources.GetString("ComboBox73.Items2")})
        resources.ApplyResources(Me.ComboBox73, "ComboBox73")
        Me.ComboBox73.Name = "ComboBox73"
        '
        'TextBox72
        '
        resources.ApplyResources(Me.TextBox72, "TextBox72")
        Me.TextBox72.Name = "TextBox72"
        '
        'CheckBox86
        '
        resources.ApplyResources(Me.CheckBox86, "CheckBox86")
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'CheckBox41
        '
        resources.ApplyResources(Me.CheckBox41, "CheckBox41")
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {resources.GetString("ComboBox23.Items"), resources.GetString("ComboBox23.Items1"), resources.GetString("ComboBox23.Items2")})
        resources.ApplyResources(Me.ComboBox23, "ComboBox23")
        Me.ComboBox23.Name = "ComboBox23"
        '
        'ComboBox47
        '
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {resources.GetString("ComboBox47.Items"), resources.GetString("ComboBox47.Items1"), resources.GetString("ComboBox47.Items2")})
        resources.ApplyResources(Me.ComboBox47, "ComboBox47")
        Me.ComboBox47.Name = "ComboBox47"
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.CheckBox144)
        Me.TabPage4.Controls.Add(Me.CheckBox143)
        Me.TabPage4.Controls.Add(Me.Label380)
        Me.TabPage4.Controls.Add(Me.Label379)
        Me.TabPage4.Controls.Add(Me.CheckBox109)
        Me.TabPage4.Controls.Add(Me.Label157)
        Me.TabPage4.Controls.Add(Me.CheckBox46)
        Me.TabPage4.Controls.Add(Me.Label151)
        Me.TabPage4.Controls.Add(Me.CheckBox21)
        Me.TabPage4.Controls.Add(Me.Label42)
        Me.TabPage4.Controls.Add(Me.ComboBox4)
        Me.TabPage4.Controls.Add(Me.ComboBox3)
        Me.TabPage4.Controls.Add(Me.TextBox12)
        Me.TabPage4.Controls.Add(Me.TextBox11)
        Me.TabPage4.Controls.Add(Me.CheckBox5)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Label11)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        resources.ApplyResources(Me.CheckBox144, "CheckBox144")
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        resources.ApplyResources(Me.CheckBox143, "CheckBox143")
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        resources.ApplyResources(Me.CheckBox109, "CheckBox109")
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'Label157
        '
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.ForeColor = System.Drawing.Color.Transparent
        Me.Label157.Name = "Label157"
        '
        'CheckBox46
        '
        resources.ApplyResources(Me.CheckBox46, "CheckBox46")
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1")})
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.Name = "ComboBox4"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1")})
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        '
        'TextBox12
        '
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBox50)
        Me.TabPage2.Controls.Add(Me.Label164)
        Me.TabPage2.Controls.Add(Me.TextBox49)
        Me.TabPage2.Controls.Add(Me.Label135)
        Me.TabPage2.Controls.Add(Me.Label223)
        Me.TabPage2.Controls.Add(Me.CheckBox87)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.CheckBox40)
        Me.TabPage2.Controls.Add(Me.TextBox7)
        Me.TabPage2.Controls.Add(Me.TextBox75)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label222)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.TextBox48)
        Me.TabPage2.Controls.Add(Me.TextBox47)
        Me.TabPage2.Controls.Add(Me.TextBox46)
        Me.TabPage2.Controls.Add(Me.TextBox45)
        Me.TabPage2.Controls.Add(Me.TextBox44)
        Me.TabPage2.Controls.Add(Me.TextBox43)
        Me.TabPage2.Controls.Add(Me.TextBox42)
        Me.TabPage2.Controls.Add(Me.TextBox41)
        Me.TabPage2.Controls.Add(Me.CheckBox7)
        Me.TabPage2.Controls.Add(Me.Label129)
        Me.TabPage2.Controls.Add(Me.Label128)
        Me.TabPage2.Controls.Add(Me.Label127)
        Me.TabPage2.Controls.Add(Me.Label126)
        Me.TabPage2.Controls.Add(Me.Label125)
        Me.TabPage2.Controls.Add(Me.Label124)
        Me.TabPage2.Controls.Add(Me.Label123)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label36)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        resources.ApplyResources(Me.CheckBox50, "CheckBox50")
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'TextBox49
        '
        resources.ApplyResources(Me.TextBox49, "TextBox49")
        Me.TextBox49.Name = "TextBox49"
        '
        'CheckBox87
        '
        resources.ApplyResources(Me.CheckBox87, "CheckBox87")
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        resources.ApplyResources(Me.CheckBox40, "CheckBox40")
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox75
        '
        resources.ApplyResources(Me.TextBox75, "TextBox75")
        Me.TextBox75.Name = "TextBox75"
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox48
        '
        resources.ApplyResources(Me.TextBox48, "TextBox48")
        Me.TextBox48.Name = "TextBox48"
        '
        'TextBox47
        '
        resources.ApplyResources(Me.TextBox47, "TextBox47")
        Me.TextBox47.Name = "TextBox47"
        '
        'TextBox46
        '
        resources.ApplyResources(Me.TextBox46, "TextBox46")
        Me.TextBox46.Name = "TextBox46"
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
        'TextBox43
        '
        resources.ApplyResources(Me.TextBox43, "TextBox43")
        Me.TextBox43.Name = "TextBox43"
        '
        'TextBox42
        '
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        Me.TextBox42.Name = "TextBox42"
        '
        'TextBox41
        '
        resources.ApplyResources(Me.TextBox41, "TextBox41")
        Me.TextBox41.Name = "TextBox41"
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Time
        '
        Me.Time.Controls.Add(Me.GroupBox13)
        Me.Time.Controls.Add(Me.GroupBox12)
        resources.ApplyResources(Me.Time, "Time")
        Me.Time.Name = "Time"
        Me.Time.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label234)
        Me.GroupBox13.Controls.Add(Me.Label233)
        Me.GroupBox13.Controls.Add(Me.Label232)
        Me.GroupBox13.Controls.Add(Me.Label58)
        Me.GroupBox13.Controls.Add(Me.ComboBox14)
        Me.GroupBox13.Controls.Add(Me.ComboBox46)
        Me.GroupBox13.Controls.Add(Me.Label60)
        Me.GroupBox13.Controls.Add(Me.Label73)
        Me.GroupBox13.Controls.Add(Me.ComboBox16)
        Me.GroupBox13.Controls.Add(Me.ComboBox21)
        Me.GroupBox13.Controls.Add(Me.Label62)
        Me.GroupBox13.Controls.Add(Me.ComboBox22)
        Me.GroupBox13.Controls.Add(Me.Label63)
        Me.GroupBox13.Controls.Add(Me.ComboBox20)
        Me.GroupBox13.Controls.Add(Me.Label64)
        Me.GroupBox13.Controls.Add(Me.ComboBox19)
        Me.GroupBox13.Controls.Add(Me.CheckBox22)
        Me.GroupBox13.Controls.Add(Me.ComboBox18)
        Me.GroupBox13.Controls.Add(Me.ComboBox17)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'Label234
        '
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.Name = "Label234"
        '
        'Label233
        '
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.Name = "Label233"
        '
        'Label232
        '
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.Name = "Label232"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items"), resources.GetString("ComboBox14.Items1"), resources.GetString("ComboBox14.Items2"), resources.GetString("ComboBox14.Items3"), resources.GetString("ComboBox14.Items4"), resources.GetString("ComboBox14.Items5"), resources.GetString("ComboBox14.Items6"), resources.GetString("ComboBox14.Items7"), resources.GetString("ComboBox14.Items8"), resources.GetString("ComboBox14.Items9"), resources.GetString("ComboBox14.Items10"), resources.GetString("ComboBox14.Items11"), resources.GetString("ComboBox14.Items12"), resources.GetString("ComboBox14.Items13"), resources.GetString("ComboBox14.Items14"), resources.GetString("ComboBox14.Items15"), resources.GetString("ComboBox14.Items16"), resources.GetString("ComboBox14.Items17"), resources.GetString("ComboBox14.Items18"), resources.GetString("ComboBox14.Items19"), resources.GetString("ComboBox14.Items20"), resources.GetString("ComboBox14.Items21"), resources.GetString("ComboBox14.Items22"), resources.GetString("ComboBox14.Items23"), resources.GetString("ComboBox14.Items24"), resources.GetString("ComboBox14.Items25"), resources.GetString("ComboBox14.Items26"), resources.GetString("ComboBox14.Items27"), resources.GetString("ComboBox14.Items28"), resources.GetString("ComboBox14.Items29")})
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.Name = "ComboBox14"
        '
        'ComboBox46
        '
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {resources.GetString("ComboBox46.Items"), resources.GetString("ComboBox46.Items1"), resources.GetString("ComboBox46.Items2"), resources.GetString("ComboBox46.Items3"), resources.GetString("ComboBox46.Items4"), resources.GetString("ComboBox46.Items5"), resources.GetString("ComboBox46.Items6"), resources.GetString("ComboBox46.Items7"), resources.GetString("ComboBox46.Items8"), resources.GetString("ComboBox46.Items9"), resources.GetString("ComboBox46.Items10"), resources.GetString("ComboBox46.Items11"), resources.GetString("ComboBox46.Items12"), resources.GetString("ComboBox46.Items13"), resources.GetString("ComboBox46.Items14"), resources.GetString("ComboBox46.Items15"), resources.GetString("ComboBox46.Items16"), resources.GetString("ComboBox46.Items17"), resources.GetString("ComboBox46.Items18"), resources.GetString("ComboBox46.Items19"), resources.GetString("ComboBox46.Items20"), resources.GetString("ComboBox46.Items21"), resources.GetString("ComboBox46.Items22"), resources.GetString("ComboBox46.Items23"), resources.GetString("ComboBox46.Items24"), resources.GetString("ComboBox46.Items25"), resources.GetString("ComboBox46.Items26"), resources.GetString("ComboBox46.Items27"), resources.GetString("ComboBox46.Items28"), resources.GetString("ComboBox46.Items29"), resources.GetString("ComboBox46.Items30"), resources.GetString("ComboBox46.Items31"), resources.GetString("ComboBox46.Items32"), resources.GetString("ComboBox46.Items33"), resources.GetString("ComboBox46.Items34"), resources.GetString("ComboBox46.Items35"), resources.GetString("ComboBox46.Items36"), resources.GetString("ComboBox46.Items37"), resources.GetString("ComboBox46.Items38"), resources.GetString("ComboBox46.Items39"), resources.GetString("ComboBox46.Items40"), resources.GetString("ComboBox46.Items41"), resources.GetString("ComboBox46.Items42"), resources.GetString("ComboBox46.Items43"), resources.GetString("ComboBox46.Items44"), resources.GetString("ComboBox46.Items45"), resources.GetString("ComboBox46.Items46"), resources.GetString("ComboBox46.Items47"), resources.GetString("ComboBox46.Items48"), resources.GetString("ComboBox46.Items49"), resources.GetString("ComboBox46.Items50"), resources.GetString("ComboBox46.Items51"), resources.GetString("ComboBox46.Items52"), resources.GetString("ComboBox46.Items53"), resources.GetString("ComboBox46.Items54"), resources.GetString("ComboBox46.Items55"), resources.GetString("ComboBox46.Items56"), resources.GetString("ComboBox46.Items57"), resources.GetString("ComboBox46.Items58"), resources.GetString("ComboBox46.Items59"), resources.GetString("ComboBox46.Items60"), resources.GetString("ComboBox46.Items61"), resources.GetString("ComboBox46.Items62"), resources.GetString("ComboBox46.Items63"), resources.GetString("ComboBox46.Items64"), resources.GetString("ComboBox46.Items65"), resources.GetString("ComboBox46.Items66"), resources.GetString("ComboBox46.Items67")})
        resources.ApplyResources(Me.ComboBox46, "ComboBox46")
        Me.ComboBox46.Name = "ComboBox46"
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items"), resources.GetString("ComboBox16.Items1"), resources.GetString("ComboBox16.Items2"), resources.GetString("ComboBox16.Items3"), resources.GetString("ComboBox16.Items4"), resources.GetString("ComboBox16.Items5"), resources.GetString("ComboBox16.Items6"), resources.GetString("ComboBox16.Items7"), resources.GetString("ComboBox16.Items8"), resources.GetString("ComboBox16.Items9"), resources.GetString("ComboBox16.Items10"), resources.GetString("ComboBox16.Items11"), resources.GetString("ComboBox16.Items12"), resources.GetString("ComboBox16.Items13"), resources.GetString("ComboBox16.Items14"), resources.GetString("ComboBox16.Items15"), resources.GetString("ComboBox16.Items16"), resources.GetString("ComboBox16.Items17"), resources.GetString("ComboBox16.Items18"), resources.GetString("ComboBox16.Items19"), resources.GetString("ComboBox16.Items20"), resources.GetString("ComboBox16.Items21"), resources.GetString("ComboBox16.Items22"), resources.GetString("ComboBox16.Items23"), resources.GetString("ComboBox16.Items24"), resources.GetString("ComboBox16.Items25"), resources.GetString("ComboBox16.Items26"), resources.GetString("ComboBox16.Items27"), resources.GetString("ComboBox16.Items28"), resources.GetString("ComboBox16.Items29"), resources.GetString("ComboBox16.Items30"), resources.GetString("ComboBox16.Items31"), resources.GetString("ComboBox16.Items32"), resources.GetString("ComboBox16.Items33"), resources.GetString("ComboBox16.Items34"), resources.GetString("ComboBox16.Items35"), resources.GetString("ComboBox16.Items36"), resources.GetString("ComboBox16.Items37"), resources.GetString("ComboBox16.Items38"), resources.GetString("ComboBox16.Items39"), resources.GetString("ComboBox16.Items40"), resources.GetString("ComboBox16.Items41"), resources.GetString("ComboBox16.Items42"), resources.GetString("ComboBox16.Items43"), resources.GetString("ComboBox16.Items44"), resources.GetString("ComboBox16.Items45"), resources.GetString("ComboBox16.Items46"), resources.GetString("ComboBox16.Items47"), resources.GetString("ComboBox16.Items48"), resources.GetString("ComboBox16.Items49"), resources.GetString("ComboBox16.Items50"), resources.GetString("ComboBox16.Items51"), resources.GetString("ComboBox16.Items52"), resources.GetString("ComboBox16.Items53"), resources.GetString("ComboBox16.Items54"), resources.GetString("ComboBox16.Items55"), resources.GetString("ComboBox16.Items56"), resources.GetString("ComboBox16.Items57"), resources.GetString("ComboBox16.Items58"), resources.GetString("ComboBox16.Items59"), resources.GetString("ComboBox16.Items60"), resources.GetString("ComboBox16.Items61"), resources.GetString("ComboBox16.Items62"), resources.GetString("ComboBox16.Items63"), resources.GetString("ComboBox16.Items64"), resources.GetString("ComboBox16.Items65"), resources.GetString("ComboBox16.Items66"), resources.GetString("ComboBox16.Items67")})
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.Name = "ComboBox16"
        '
        'ComboBox21
        '
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {resources.GetString("ComboBox21.Items"), resources.GetString("ComboBox21.Items1"), resources.GetString("ComboBox21.Items2"), resources.GetString("ComboBox21.Items3"), resources.GetString("ComboBox21.Items4"), resources.GetString("ComboBox21.Items5"), resources.GetString("ComboBox21.Items6")})
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.Name = "ComboBox21"
        '
        'ComboBox22
        '
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {resources.GetString("ComboBox22.Items"), resources.GetString("ComboBox22.Items1"), resources.GetString("ComboBox22.Items2"), resources.GetString("ComboBox22.Items3"), resources.GetString("ComboBox22.Items4")})
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.Name = "ComboBox22"
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {resources.GetString("ComboBox20.Items"), resources.GetString("ComboBox20.Items1"), resources.GetString("ComboBox20.Items2"), resources.GetString("ComboBox20.Items3"), resources.GetString("ComboBox20.Items4"), resources.GetString("ComboBox20.Items5"), resources.GetString("ComboBox20.Items6")})
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.Name = "ComboBox20"
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {resources.GetString("ComboBox19.Items"), resources.GetString("ComboBox19.Items1"), resources.GetString("ComboBox19.Items2"), resources.GetString("ComboBox19.Items3"), resources.GetString("ComboBox19.Items4")})
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.Name = "ComboBox19"
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {resources.GetString("ComboBox18.Items"), resources.GetString("ComboBox18.Items1"), resources.GetString("ComboBox18.Items2"), resources.GetString("ComboBox18.Items3"), resources.GetString("ComboBox18.Items4"), resources.GetString("ComboBox18.Items5"), resources.GetString("ComboBox18.Items6"), resources.GetString("ComboBox18.Items7"), resources.GetString("ComboBox18.Items8"), resources.GetString("ComboBox18.Items9"), resources.GetString("ComboBox18.Items10"), resources.GetString("ComboBox18.Items11")})
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.Name = "ComboBox18"
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {resources.GetString("ComboBox17.Items"), resources.GetString("ComboBox17.Items1"), resources.GetString("ComboBox17.Items2"), resources.GetString("ComboBox17.Items3"), resources.GetString("ComboBox17.Items4"), resources.GetString("ComboBox17.Items5"), resources.GetString("ComboBox17.Items6"), resources.GetString("ComboBox17.Items7"), resources.GetString("ComboBox17.Items8"), resources.GetString("ComboBox17.Items9"), resources.GetString("ComboBox17.Items10"), resources.GetString("ComboBox17.Items11")})
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.Name = "ComboBox17"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.CheckBox106)
        Me.GroupBox12.Controls.Add(Me.Label294)
        Me.GroupBox12.Controls.Add(Me.Label56)
        Me.GroupBox12.Controls.Add(Me.Label57)
        Me.GroupBox12.Controls.Add(Me.TextBox24)
        Me.GroupBox12.Controls.Add(Me.ComboBox13)
        Me.GroupBox12.Controls.Add(Me.Label59)
        Me.GroupBox12.Controls.Add(Me.ComboBox15)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'CheckBox106
        '
        resources.ApplyResources(Me.CheckBox106, "CheckBox106")
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'TextBox24
        '
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1")})
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.Name = "ComboBox13"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {resources.GetString("ComboBox15.Items"), resources.GetString("ComboBox15.Items1"), resources.GetString("ComboBox15.Items2")})
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.Name = "ComboBox15"
        '
        'Display
        '
        Me.Display.Controls.Add(Me.GroupBox22)
        Me.Display.Controls.Add(Me.GroupBox11)
        Me.Display.Controls.Add(Me.GroupBox10)
        Me.Display.Controls.Add(Me.GroupBox9)
        resources.ApplyResources(Me.Display, "Display")
        Me.Display.Name = "Display"
        Me.Display.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label150)
        Me.GroupBox22.Controls.Add(Me.CheckBox45)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        '
        'CheckBox45
        '
        resources.ApplyResources(Me.CheckBox45, "CheckBox45")
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label72)
        Me.GroupBox11.Controls.Add(Me.Label71)
        Me.GroupBox11.Controls.Add(Me.Label74)
        Me.GroupBox11.Controls.Add(Me.Label75)
        Me.GroupBox11.Controls.Add(Me.ComboBox26)
        Me.GroupBox11.Controls.Add(Me.ComboBox45)
        Me.GroupBox11.Controls.Add(Me.ComboBox27)
        Me.GroupBox11.Controls.Add(Me.TextBox26)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'ComboBox26
        '
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {resources.GetString("ComboBox26.Items"), resources.GetString("ComboBox26.Items1"), resources.GetString("ComboBox26.Items2"), resources.GetString("ComboBox26.Items3"), resources.GetString("ComboBox26.Items4"), resources.GetString("ComboBox26.Items5"), resources.GetString("ComboBox26.Items6"), resources.GetString("ComboBox26.Items7"), resources.GetString("ComboBox26.Items8")})
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Tag = "000"
        '
        'ComboBox45
        '
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {resources.GetString("ComboBox45.Items"), resources.GetString("ComboBox45.Items1"), resources.GetString("ComboBox45.Items2"), resources.GetString("ComboBox45.Items3")})
        resources.ApplyResources(Me.ComboBox45, "ComboBox45")
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Tag = "000"
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {resources.GetString("ComboBox27.Items"), resources.GetString("ComboBox27.Items1"), resources.GetString("ComboBox27.Items2")})
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Tag = "000"
        '
        'TextBox26
        '
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Tag = "000"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckBox137)
        Me.GroupBox10.Controls.Add(Me.Label349)
        Me.GroupBox10.Controls.Add(Me.ComboBox81)
        Me.GroupBox10.Controls.Add(Me.Label344)
        Me.GroupBox10.Controls.Add(Me.ComboBox52)
        Me.GroupBox10.Controls.Add(Me.Label162)
        Me.GroupBox10.Controls.Add(Me.Label144)
        Me.GroupBox10.Controls.Add(Me.Label145)
        Me.GroupBox10.Controls.Add(Me.Label146)
        Me.GroupBox10.Controls.Add(Me.CheckBox44)
        Me.GroupBox10.Controls.Add(Me.ComboBox51)
        Me.GroupBox10.Controls.Add(Me.ComboBox50)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'CheckBox137
        '
        resources.ApplyResources(Me.CheckBox137, "CheckBox137")
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'ComboBox81
        '
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Items.AddRange(New Object() {resources.GetString("ComboBox81.Items"), resources.GetString("ComboBox81.Items1"), resources.GetString("ComboBox81.Items2"), resources.GetString("ComboBox81.Items3"), resources.GetString("ComboBox81.Items4")})
        resources.ApplyResources(Me.ComboBox81, "ComboBox81")
        Me.ComboBox81.Name = "ComboBox81"
        '
        'ComboBox52
        '
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {resources.GetString("ComboBox52.Items"), resources.GetString("ComboBox52.Items1")})
        resources.ApplyResources(Me.ComboBox52, "ComboBox52")
        Me.ComboBox52.Name = "ComboBox52"
        '
        'CheckBox44
        '
        resources.ApplyResources(Me.CheckBox44, "CheckBox44")
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'ComboBox51
        '
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {resources.GetString("ComboBox51.Items"), resources.GetString("ComboBox51.Items1")})
        resources.ApplyResources(Me.ComboBox51, "ComboBox51")
        Me.ComboBox51.Name = "ComboBox51"
        '
        'ComboBox50
        '
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {resources.GetString("ComboBox50.Items"), resources.GetString("ComboBox50.Items1")})
        resources.ApplyResources(Me.ComboBox50, "ComboBox50")
        Me.ComboBox50.Name = "ComboBox50"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox91)
        Me.GroupBox9.Controls.Add(Me.ComboBox89)
        Me.GroupBox9.Controls.Add(Me.ComboBox88)
        Me.GroupBox9.Controls.Add(Me.Label372)
        Me.GroupBox9.Controls.Add(Me.Label371)
        Me.GroupBox9.Controls.Add(Me.Label370)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox9.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox9.Controls.Add(Me.Label378)
        Me.GroupBox9.Controls.Add(Me.Label377)
        Me.GroupBox9.Controls.Add(Me.Label376)
        Me.GroupBox9.Controls.Add(Me.Label375)
        Me.GroupBox9.Controls.Add(Me.Label374)
        Me.GroupBox9.Controls.Add(Me.Label373)
        Me.GroupBox9.Controls.Add(Me.ComboBox90)
        Me.GroupBox9.Controls.Add(Me.Label369)
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.ComboBox24)
        Me.GroupBox9.Controls.Add(Me.ComboBox25)
        Me.GroupBox9.Controls.Add(Me.TextBox25)
        Me.GroupBox9.Controls.Add(Me.Label93)
        Me.GroupBox9.Controls.Add(Me.TextBox35)
        Me.GroupBox9.Controls.Add(Me.Label94)
        Me.GroupBox9.Controls.Add(Me.ComboBox9)
        Me.GroupBox9.Controls.Add(Me.ComboBox32)
        Me.GroupBox9.Controls.Add(Me.Label33)
        Me.GroupBox9.Controls.Add(Me.Button2)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'ComboBox91
        '
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {resources.GetString("ComboBox91.Items"), resources.GetString("ComboBox91.Items1"), resources.GetString("ComboBox91.Items2")})
        resources.ApplyResources(Me.ComboBox91, "ComboBox91")
        Me.ComboBox91.Name = "ComboBox91"
        '
        'ComboBox89
        '
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Items.AddRange(New Object() {resources.GetString("ComboBox89.Items"), resources.GetString("ComboBox89.Items1"), resources.GetString("ComboBox89.Items2")})
        resources.ApplyResources(Me.ComboBox89, "ComboBox89")
        Me.ComboBox89.Name = "ComboBox89"
        '
        'ComboBox88
        '
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Items.AddRange(New Object() {resources.GetString("ComboBox88.Items"), resources.GetString("ComboBox88.Items1"), resources.GetString("ComboBox88.Items2"), resources.GetString("ComboBox88.Items3"), resources.GetString("ComboBox88.Items4"), resources.GetString("ComboBox88.Items5"), resources.GetString("ComboBox88.Items6"), resources.GetString("ComboBox88.Items7"), resources.GetString("ComboBox88.Items8"), resources.GetString("ComboBox88.Items9"), resources.GetString("ComboBox88.Items10"), resources.GetString("ComboBox88.Items11"), resources.GetString("ComboBox88.Items12"), resources.GetString("ComboBox88.Items13"), resources.GetString("ComboBox88.Items14")})
        resources.ApplyResources(Me.ComboBox88, "ComboBox88")
        Me.ComboBox88.Name = "ComboBox88"
        '
        'NumericUpDown13
        '
        resources.ApplyResources(Me.NumericUpDown13, "NumericUpDown13")
        Me.NumericUpDown13.Name = "NumericUpDown13"
        '
        'NumericUpDown12
        '
        resources.ApplyResources(Me.NumericUpDown12, "NumericUpDown12")
        Me.NumericUpDown12.Name = "NumericUpDown12"
        '
        'NumericUpDown11
        '
        resources.ApplyResources(Me.NumericUpDown11, "NumericUpDown11")
        Me.NumericUpDown11.Name = "NumericUpDown11"
        '
        'NumericUpDown10
        '
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.Name = "NumericUpDown10"
        '
        'NumericUpDown9
        '
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.Name = "NumericUpDown9"
        '
        'NumericUpDown8
        '
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.Name = "NumericUpDown8"
        '
        'ComboBox90
        '
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Items.AddRange(New Object() {resources.GetString("ComboBox90.Items"), resources.GetString("ComboBox90.Items1"), resources.GetString("ComboBox90.Items2")})
        resources.ApplyResources(Me.ComboBox90, "ComboBox90")
        Me.ComboBox90.Name = "ComboBox90"
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {resources.GetString("ComboBox24.Items"), resources.GetString("ComboBox24.Items1"), resources.GetString("ComboBox24.Items2"), resources.GetString("ComboBox24.Items3"), resources.GetString("ComboBox24.Items4"), resources.GetString("ComboBox24.Items5"), resources.GetString("ComboBox24.Items6"), resources.GetString("ComboBox24.Items7"), resources.GetString("ComboBox24.Items8"), resources.GetString("ComboBox24.Items9"), resources.GetString("ComboBox24.Items10"), resources.GetString("ComboBox24.Items11"), resources.GetString("ComboBox24.Items12"), resources.GetString("ComboBox24.Items13"), resources.GetString("ComboBox24.Items14")})
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.Name = "ComboBox24"
        '
        'ComboBox25
        '
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {resources.GetString("ComboBox25.Items"), resources.GetString("ComboBox25.Items1"), resources.GetString("ComboBox25.Items2")})
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.Name = "ComboBox25"
        '
        'TextBox25
        '
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        '
        'TextBox35
        '
        resources.ApplyResources(Me.TextBox35, "TextBox35")
        Me.TextBox35.Name = "TextBox35"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {resources.GetString("ComboBox9.Items"), resources.GetString("ComboBox9.Items1"), resources.GetString("ComboBox9.Items2")})
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.Name = "ComboBox9"
        '
        'ComboBox32
        '
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {resources.GetString("ComboBox32.Items"), resources.GetString("ComboBox32.Items1"), resources.GetString("ComboBox32.Items2")})
        resources.ApplyResources(Me.ComboBox32, "ComboBox32")
        Me.ComboBox32.Name = "ComboBox32"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'InputDevices
        '
        Me.InputDevices.Controls.Add(Me.GroupBox23)
        Me.InputDevices.Controls.Add(Me.GroupBox7)
        Me.InputDevices.Controls.Add(Me.GroupBox8)
        resources.ApplyResources(Me.InputDevices, "InputDevices")
        Me.InputDevices.Name = "InputDevices"
        Me.InputDevices.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CheckBox55)
        Me.GroupBox23.Controls.Add(Me.CheckBox54)
        Me.GroupBox23.Controls.Add(Me.CheckBox53)
        Me.GroupBox23.Controls.Add(Me.CheckBox52)
        Me.GroupBox23.Controls.Add(Me.CheckBox51)
        Me.GroupBox23.Controls.Add(Me.Label169)
        Me.GroupBox23.Controls.Add(Me.Label168)
        Me.GroupBox23.Controls.Add(Me.Label167)
        Me.GroupBox23.Controls.Add(Me.Label166)
        Me.GroupBox23.Controls.Add(Me.Label165)
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabStop = False
        '
        'CheckBox55
        '
        resources.ApplyResources(Me.CheckBox55, "CheckBox55")
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        resources.ApplyResources(Me.CheckBox54, "CheckBox54")
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        resources.ApplyResources(Me.CheckBox53, "CheckBox53")
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        resources.ApplyResources(Me.CheckBox52, "CheckBox52")
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        resources.ApplyResources(Me.CheckBox51, "CheckBox51")
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox84)
        Me.GroupBox7.Controls.Add(Me.Label243)
        Me.GroupBox7.Controls.Add(Me.CheckBox90)
        Me.GroupBox7.Controls.Add(Me.Label242)
        Me.GroupBox7.Controls.Add(Me.ComboBox57)
        Me.GroupBox7.Controls.Add(Me.Label226)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.ComboBox28)
        Me.GroupBox7.Controls.Add(Me.CheckBox9)
        Me.GroupBox7.Controls.Add(Me.Label209)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'TextBox84
        '
        resources.ApplyResources(Me.TextBox84, "TextBox84")
        Me.TextBox84.Name = "TextBox84"
        '
        'CheckBox90
        '
        resources.ApplyResources(Me.CheckBox90, "CheckBox90")
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'ComboBox57
        '
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {resources.GetString("ComboBox57.Items"), resources.GetString("ComboBox57.Items1"), resources.GetString("ComboBox57.Items2"), resources.GetString("ComboBox57.Items3")})
        resources.ApplyResources(Me.ComboBox57, "ComboBox57")
        Me.ComboBox57.Name = "ComboBox57"
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {resources.GetString("ComboBox28.Items"), resources.GetString("ComboBox28.Items1"), resources.GetString("ComboBox28.Items2"), resources.GetString("ComboBox28.Items3"), resources.GetString("ComboBox28.Items4"), resources.GetString("ComboBox28.Items5"), resources.GetString("ComboBox28.Items6"), resources.GetString("ComboBox28.Items7"), resources.GetString("ComboBox28.Items8"), resources.GetString("ComboBox28.Items9"), resources.GetString("ComboBox28.Items10"), resources.GetString("ComboBox28.Items11"), resources.GetString("ComboBox28.Items12"), resources.GetString("ComboBox28.Items13"), resources.GetString("ComboBox28.Items14"), resources.GetString("ComboBox28.Items15"), resources.GetString("ComboBox28.Items16"), resources.GetString("ComboBox28.Items17"), resources.GetString("ComboBox28.Items18"), resources.GetString("ComboBox28.Items19"), resources.GetString("ComboBox28.Items20"), resources.GetString("ComboBox28.Items21"), resources.GetString("ComboBox28.Items22"), resources.GetString("ComboBox28.Items23"), resources.GetString("ComboBox28.Items24"), resources.GetString("ComboBox28.Items25"), resources.GetString("ComboBox28.Items26"), resources.GetString("ComboBox28.Items27"), resources.GetString("ComboBox28.Items28"), resources.GetString("ComboBox28.Items29"), resources.GetString("ComboBox28.Items30"), resources.GetString("ComboBox28.Items31"), resources.GetString("ComboBox28.Items32"), resources.GetString("ComboBox28.Items33"), resources.GetString("ComboBox28.Items34"), resources.GetString("ComboBox28.Items35"), resources.GetString("ComboBox28.Items36"), resources.GetString("ComboBox28.Items37"), resources.GetString("ComboBox28.Items38"), resources.GetString("ComboBox28.Items39"), resources.GetString("ComboBox28.Items40"), resources.GetString("ComboBox28.Items41"), resources.GetString("ComboBox28.Items42"), resources.GetString("ComboBox28.Items43"), resources.GetString("ComboBox28.Items44"), resources.GetString("ComboBox28.Items45"), resources.GetString("ComboBox28.Items46"), resources.GetString("ComboBox28.Items47"), resources.GetString("ComboBox28.Items48"), resources.GetString("ComboBox28.Items49"), resources.GetString("ComboBox28.Items50"), resources.GetString("ComboBox28.Items51"), resources.GetString("ComboBox28.Items52"), resources.GetString("ComboBox28.Items53"), resources.GetString("ComboBox28.Items54"), resources.GetString("ComboBox28.Items55"), resources.GetString("ComboBox28.Items56"), resources.GetString("ComboBox28.Items57")})
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.Name = "ComboBox28"
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox8.Controls.Add(Me.Label386)
        Me.GroupBox8.Controls.Add(Me.CheckBox91)
        Me.GroupBox8.Controls.Add(Me.Label161)
        Me.GroupBox8.Controls.Add(Me.CheckBox38)
        Me.GroupBox8.Controls.Add(Me.Label109)
        Me.GroupBox8.Controls.Add(Me.ComboBox44)
        Me.GroupBox8.Controls.Add(Me.Label113)
        Me.GroupBox8.Controls.Add(Me.ComboBox43)
        Me.GroupBox8.Controls.Add(Me.Label114)
        Me.GroupBox8.Controls.Add(Me.ComboBox42)
        Me.GroupBox8.Controls.Add(Me.Label115)
        Me.GroupBox8.Controls.Add(Me.ComboBox41)
        Me.GroupBox8.Controls.Add(Me.Label118)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'NumericUpDown15
        '
        resources.ApplyResources(Me.NumericUpDown15, "NumericUpDown15")
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        '
        'Label161
        '
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.Name = "Label161"
        '
        'CheckBox38
        '
        resources.ApplyResources(Me.CheckBox38, "CheckBox38")
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'ComboBox44
        '
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {resources.GetString("ComboBox44.Items"), resources.GetString("ComboBox44.Items1"), resources.GetString("ComboBox44.Items2")})
        resources.ApplyResources(Me.ComboBox44, "ComboBox44")
        Me.ComboBox44.Name = "ComboBox44"
        '
        'ComboBox43
        '
        Me.ComboBox43.FormattingEnabled = True
    End Sub

End Class
