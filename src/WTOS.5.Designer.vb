Partial Class WTOS
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WTOS))
        Me.ComboBox43.Items.AddRange(New Object() {resources.GetString("ComboBox43.Items"), resources.GetString("ComboBox43.Items1"), resources.GetString("ComboBox43.Items2"), resources.GetString("ComboBox43.Items3"), resources.GetString("ComboBox43.Items4"), resources.GetString("ComboBox43.Items5"), resources.GetString("ComboBox43.Items6"), resources.GetString("ComboBox43.Items7")})
        resources.ApplyResources(Me.ComboBox43, "ComboBox43")
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {resources.GetString("ComboBox42.Items"), resources.GetString("ComboBox42.Items1")})
        resources.ApplyResources(Me.ComboBox42, "ComboBox42")
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {resources.GetString("ComboBox41.Items"), resources.GetString("ComboBox41.Items1"), resources.GetString("ComboBox41.Items2")})
        resources.ApplyResources(Me.ComboBox41, "ComboBox41")
        Me.ComboBox41.Name = "ComboBox41"
        Me.General3.Controls.Add(Me.GroupBox41)
        Me.General3.Controls.Add(Me.GroupBox40)
        Me.General3.Controls.Add(Me.GroupBox18)
        Me.General3.Controls.Add(Me.GroupBox17)
        Me.General3.Controls.Add(Me.GroupBox16)
        Me.General3.Controls.Add(Me.GroupBox6)
        Me.General3.Controls.Add(Me.GroupBox5)
        resources.ApplyResources(Me.General3, "General3")
        Me.General3.Name = "General3"
        Me.General3.UseVisualStyleBackColor = True
        Me.GroupBox41.Controls.Add(Me.CheckBox128)
        Me.GroupBox41.Controls.Add(Me.Label330)
        Me.GroupBox41.Controls.Add(Me.Button6)
        Me.GroupBox41.Controls.Add(Me.Button4)
        Me.GroupBox41.Controls.Add(Me.Button1)
        Me.GroupBox41.Controls.Add(Me.TextBox112)
        Me.GroupBox41.Controls.Add(Me.TextBox111)
        Me.GroupBox41.Controls.Add(Me.TextBox110)
        Me.GroupBox41.Controls.Add(Me.Label338)
        Me.GroupBox41.Controls.Add(Me.Label337)
        Me.GroupBox41.Controls.Add(Me.Label328)
        Me.GroupBox41.Controls.Add(Me.ComboBox83)
        Me.GroupBox41.Controls.Add(Me.Label327)
        Me.GroupBox41.Controls.Add(Me.CheckBox132)
        Me.GroupBox41.Controls.Add(Me.Label331)
        Me.GroupBox41.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox41.Controls.Add(Me.CheckBox133)
        Me.GroupBox41.Controls.Add(Me.CheckBox134)
        Me.GroupBox41.Controls.Add(Me.CheckBox135)
        Me.GroupBox41.Controls.Add(Me.CheckBox136)
        Me.GroupBox41.Controls.Add(Me.Label332)
        Me.GroupBox41.Controls.Add(Me.Label333)
        Me.GroupBox41.Controls.Add(Me.Label334)
        Me.GroupBox41.Controls.Add(Me.Label335)
        Me.GroupBox41.Controls.Add(Me.Label336)
        resources.ApplyResources(Me.GroupBox41, "GroupBox41")
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.TabStop = False
        '
        'CheckBox128
        '
        resources.ApplyResources(Me.CheckBox128, "CheckBox128")
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox112
        '
        resources.ApplyResources(Me.TextBox112, "TextBox112")
        Me.TextBox112.Name = "TextBox112"
        '
        'TextBox111
        '
        resources.ApplyResources(Me.TextBox111, "TextBox111")
        Me.TextBox111.Name = "TextBox111"
        '
        'TextBox110
        '
        resources.ApplyResources(Me.TextBox110, "TextBox110")
        Me.TextBox110.Name = "TextBox110"
        '
        'ComboBox83
        '
        Me.ComboBox83.FormattingEnabled = True
        Me.ComboBox83.Items.AddRange(New Object() {resources.GetString("ComboBox83.Items"), resources.GetString("ComboBox83.Items1")})
        resources.ApplyResources(Me.ComboBox83, "ComboBox83")
        Me.ComboBox83.Name = "ComboBox83"
        '
        'CheckBox132
        '
        resources.ApplyResources(Me.CheckBox132, "CheckBox132")
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'NumericUpDown7
        '
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        '
        'CheckBox133
        '
        resources.ApplyResources(Me.CheckBox133, "CheckBox133")
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        resources.ApplyResources(Me.CheckBox134, "CheckBox134")
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        resources.ApplyResources(Me.CheckBox135, "CheckBox135")
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        resources.ApplyResources(Me.CheckBox136, "CheckBox136")
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label674)
        Me.GroupBox40.Controls.Add(Me.Label675)
        Me.GroupBox40.Controls.Add(Me.Label676)
        Me.GroupBox40.Controls.Add(Me.ComboBox153)
        Me.GroupBox40.Controls.Add(Me.ComboBox154)
        Me.GroupBox40.Controls.Add(Me.ComboBox155)
        Me.GroupBox40.Controls.Add(Me.Label353)
        resources.ApplyResources(Me.GroupBox40, "GroupBox40")
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.TabStop = False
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
        Me.ComboBox153.Items.AddRange(New Object() {resources.GetString("ComboBox153.Items"), resources.GetString("ComboBox153.Items1"), resources.GetString("ComboBox153.Items2")})
        resources.ApplyResources(Me.ComboBox153, "ComboBox153")
        Me.ComboBox153.Name = "ComboBox153"
        '
        'ComboBox154
        '
        Me.ComboBox154.FormattingEnabled = True
        Me.ComboBox154.Items.AddRange(New Object() {resources.GetString("ComboBox154.Items"), resources.GetString("ComboBox154.Items1"), resources.GetString("ComboBox154.Items2")})
        resources.ApplyResources(Me.ComboBox154, "ComboBox154")
        Me.ComboBox154.Name = "ComboBox154"
        '
        'ComboBox155
        '
        Me.ComboBox155.FormattingEnabled = True
        Me.ComboBox155.Items.AddRange(New Object() {resources.GetString("ComboBox155.Items"), resources.GetString("ComboBox155.Items1"), resources.GetString("ComboBox155.Items2")})
        resources.ApplyResources(Me.ComboBox155, "ComboBox155")
        Me.ComboBox155.Name = "ComboBox155"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label46)
        Me.GroupBox18.Controls.Add(Me.ComboBox11)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {resources.GetString("ComboBox11.Items"), resources.GetString("ComboBox11.Items1"), resources.GetString("ComboBox11.Items2"), resources.GetString("ComboBox11.Items3"), resources.GetString("ComboBox11.Items4")})
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.Name = "ComboBox11"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label38)
        Me.GroupBox17.Controls.Add(Me.CheckBox14)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label50)
        Me.GroupBox16.Controls.Add(Me.TextBox21)
        Me.GroupBox16.Controls.Add(Me.Label137)
        Me.GroupBox16.Controls.Add(Me.Label138)
        Me.GroupBox16.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox16.Controls.Add(Me.CheckBox42)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'TextBox21
        '
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.TextBox21.Name = "TextBox21"
        '
        'NumericUpDown4
        '
        resources.ApplyResources(Me.NumericUpDown4, "NumericUpDown4")
        Me.NumericUpDown4.Name = "NumericUpDown4"
        '
        'CheckBox42
        '
        resources.ApplyResources(Me.CheckBox42, "CheckBox42")
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label193)
        Me.GroupBox6.Controls.Add(Me.CheckBox62)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.CheckBox12)
        Me.GroupBox6.Controls.Add(Me.CheckBox13)
        Me.GroupBox6.Controls.Add(Me.TextBox15)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'CheckBox62
        '
        resources.ApplyResources(Me.CheckBox62, "CheckBox62")
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label319)
        Me.GroupBox5.Controls.Add(Me.TextBox106)
        Me.GroupBox5.Controls.Add(Me.CheckBox121)
        Me.GroupBox5.Controls.Add(Me.Label318)
        Me.GroupBox5.Controls.Add(Me.Label317)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.TextBox20)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.TextBox22)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label319
        '
        resources.ApplyResources(Me.Label319, "Label319")
        Me.Label319.ForeColor = System.Drawing.Color.Transparent
        Me.Label319.Name = "Label319"
        '
        'TextBox106
        '
        resources.ApplyResources(Me.TextBox106, "TextBox106")
        Me.TextBox106.Name = "TextBox106"
        '
        'CheckBox121
        '
        resources.ApplyResources(Me.CheckBox121, "CheckBox121")
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'Label318
        '
        resources.ApplyResources(Me.Label318, "Label318")
        Me.Label318.Name = "Label318"
        '
        'TextBox20
        '
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        '
        'TextBox22
        '
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.Name = "TextBox22"
        '
        'General2
        '
        Me.General2.Controls.Add(Me.GroupBox33)
        Me.General2.Controls.Add(Me.GroupBox28)
        Me.General2.Controls.Add(Me.GroupBox19)
        Me.General2.Controls.Add(Me.GroupBox4)
        Me.General2.Controls.Add(Me.GroupBox3)
        resources.ApplyResources(Me.General2, "General2")
        Me.General2.Name = "General2"
        Me.General2.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.TextBox101)
        Me.GroupBox33.Controls.Add(Me.Label267)
        resources.ApplyResources(Me.GroupBox33, "GroupBox33")
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.TabStop = False
        '
        'TextBox101
        '
        resources.ApplyResources(Me.TextBox101, "TextBox101")
        Me.TextBox101.Name = "TextBox101"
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
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label385)
        Me.GroupBox19.Controls.Add(Me.CheckBox147)
        Me.GroupBox19.Controls.Add(Me.TextBox120)
        Me.GroupBox19.Controls.Add(Me.Label384)
        Me.GroupBox19.Controls.Add(Me.ComboBox86)
        Me.GroupBox19.Controls.Add(Me.Label352)
        Me.GroupBox19.Controls.Add(Me.ComboBox55)
        Me.GroupBox19.Controls.Add(Me.Label212)
        Me.GroupBox19.Controls.Add(Me.Label48)
        Me.GroupBox19.Controls.Add(Me.CheckBox16)
        Me.GroupBox19.Controls.Add(Me.Label51)
        Me.GroupBox19.Controls.Add(Me.TextBox40)
        Me.GroupBox19.Controls.Add(Me.CheckBox19)
        Me.GroupBox19.Controls.Add(Me.TextBox39)
        Me.GroupBox19.Controls.Add(Me.Label52)
        Me.GroupBox19.Controls.Add(Me.Label117)
        Me.GroupBox19.Controls.Add(Me.ComboBox10)
        Me.GroupBox19.Controls.Add(Me.Label116)
        Me.GroupBox19.Controls.Add(Me.Label103)
        Me.GroupBox19.Controls.Add(Me.TextBox37)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'CheckBox147
        '
        resources.ApplyResources(Me.CheckBox147, "CheckBox147")
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'TextBox120
        '
        resources.ApplyResources(Me.TextBox120, "TextBox120")
        Me.TextBox120.Name = "TextBox120"
        '
        'ComboBox86
        '
        Me.ComboBox86.FormattingEnabled = True
        Me.ComboBox86.Items.AddRange(New Object() {resources.GetString("ComboBox86.Items"), resources.GetString("ComboBox86.Items1"), resources.GetString("ComboBox86.Items2")})
        resources.ApplyResources(Me.ComboBox86, "ComboBox86")
        Me.ComboBox86.Name = "ComboBox86"
        '
        'ComboBox55
        '
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {resources.GetString("ComboBox55.Items"), resources.GetString("ComboBox55.Items1"), resources.GetString("ComboBox55.Items2")})
        resources.ApplyResources(Me.ComboBox55, "ComboBox55")
        Me.ComboBox55.Name = "ComboBox55"
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'TextBox40
        '
        resources.ApplyResources(Me.TextBox40, "TextBox40")
        Me.TextBox40.Name = "TextBox40"
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'TextBox39
        '
        resources.ApplyResources(Me.TextBox39, "TextBox39")
        Me.TextBox39.Name = "TextBox39"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {resources.GetString("ComboBox10.Items"), resources.GetString("ComboBox10.Items1"), resources.GetString("ComboBox10.Items2"), resources.GetString("ComboBox10.Items3"), resources.GetString("ComboBox10.Items4"), resources.GetString("ComboBox10.Items5"), resources.GetString("ComboBox10.Items6"), resources.GetString("ComboBox10.Items7"), resources.GetString("ComboBox10.Items8"), resources.GetString("ComboBox10.Items9"), resources.GetString("ComboBox10.Items10"), resources.GetString("ComboBox10.Items11"), resources.GetString("ComboBox10.Items12")})
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.Name = "ComboBox10"
        '
        'TextBox37
        '
        resources.ApplyResources(Me.TextBox37, "TextBox37")
        Me.TextBox37.Name = "TextBox37"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox4.Controls.Add(Me.CheckBox145)
        Me.GroupBox4.Controls.Add(Me.Label382)
        Me.GroupBox4.Controls.Add(Me.Label381)
        Me.GroupBox4.Controls.Add(Me.CheckBox142)
        Me.GroupBox4.Controls.Add(Me.Label366)
        Me.GroupBox4.Controls.Add(Me.Label357)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox4.Controls.Add(Me.ComboBox8)
        Me.GroupBox4.Controls.Add(Me.Label358)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'NumericUpDown14
        '
        resources.ApplyResources(Me.NumericUpDown14, "NumericUpDown14")
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        '
        'CheckBox145
        '
        resources.ApplyResources(Me.CheckBox145, "CheckBox145")
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        resources.ApplyResources(Me.CheckBox142, "CheckBox142")
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {resources.GetString("ComboBox8.Items"), resources.GetString("ComboBox8.Items1"), resources.GetString("ComboBox8.Items2"), resources.GetString("ComboBox8.Items3")})
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.Name = "ComboBox8"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox107)
        Me.GroupBox3.Controls.Add(Me.Label320)
        Me.GroupBox3.Controls.Add(Me.Label105)
        Me.GroupBox3.Controls.Add(Me.ComboBox48)
        Me.GroupBox3.Controls.Add(Me.ComboBox34)
        Me.GroupBox3.Controls.Add(Me.Label134)
        Me.GroupBox3.Controls.Add(Me.Label106)
        Me.GroupBox3.Controls.Add(Me.Label107)
        Me.GroupBox3.Controls.Add(Me.Label108)
        Me.GroupBox3.Controls.Add(Me.Label110)
        Me.GroupBox3.Controls.Add(Me.Label111)
        Me.GroupBox3.Controls.Add(Me.Label218)
        Me.GroupBox3.Controls.Add(Me.Label112)
        Me.GroupBox3.Controls.Add(Me.ComboBox35)
        Me.GroupBox3.Controls.Add(Me.ComboBox36)
        Me.GroupBox3.Controls.Add(Me.ComboBox37)
        Me.GroupBox3.Controls.Add(Me.ComboBox56)
        Me.GroupBox3.Controls.Add(Me.ComboBox40)
        Me.GroupBox3.Controls.Add(Me.ComboBox38)
        Me.GroupBox3.Controls.Add(Me.ComboBox39)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TextBox107
        '
        resources.ApplyResources(Me.TextBox107, "TextBox107")
        Me.TextBox107.Name = "TextBox107"
        '
        'ComboBox48
        '
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {resources.GetString("ComboBox48.Items"), resources.GetString("ComboBox48.Items1"), resources.GetString("ComboBox48.Items2")})
        resources.ApplyResources(Me.ComboBox48, "ComboBox48")
        Me.ComboBox48.Name = "ComboBox48"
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
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.Name = "Label112"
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
        'ComboBox56
        '
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {resources.GetString("ComboBox56.Items"), resources.GetString("ComboBox56.Items1")})
        resources.ApplyResources(Me.ComboBox56, "ComboBox56")
        Me.ComboBox56.Name = "ComboBox56"
        '
        'ComboBox40
        '
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {resources.GetString("ComboBox40.Items"), resources.GetString("ComboBox40.Items1")})
        resources.ApplyResources(Me.ComboBox40, "ComboBox40")
        Me.ComboBox40.Name = "ComboBox40"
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
        'General
        '
        Me.General.AllowDrop = True
        Me.General.Controls.Add(Me.GroupBox2)
        Me.General.Controls.Add(Me.GroupBox21)
        Me.General.Controls.Add(Me.GroupBox20)
        Me.General.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.General, "General")
        Me.General.Name = "General"
        Me.General.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox92)
        Me.GroupBox2.Controls.Add(Me.Label339)
        Me.GroupBox2.Controls.Add(Me.ComboBox76)
        Me.GroupBox2.Controls.Add(Me.Label304)
        Me.GroupBox2.Controls.Add(Me.CheckBox88)
        Me.GroupBox2.Controls.Add(Me.Label229)
        Me.GroupBox2.Controls.Add(Me.ComboBox58)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.ComboBox33)
        Me.GroupBox2.Controls.Add(Me.Label96)
        Me.GroupBox2.Controls.Add(Me.CheckBox32)
        Me.GroupBox2.Controls.Add(Me.Label97)
        Me.GroupBox2.Controls.Add(Me.CheckBox47)
        Me.GroupBox2.Controls.Add(Me.Label98)
        Me.GroupBox2.Controls.Add(Me.Label152)
        Me.GroupBox2.Controls.Add(Me.Label99)
        Me.GroupBox2.Controls.Add(Me.Label100)
        Me.GroupBox2.Controls.Add(Me.Label101)
        Me.GroupBox2.Controls.Add(Me.CheckBox33)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.CheckBox34)
        Me.GroupBox2.Controls.Add(Me.CheckBox35)
        Me.GroupBox2.Controls.Add(Me.CheckBox36)
        Me.GroupBox2.Controls.Add(Me.CheckBox37)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'CheckBox92
        '
        resources.ApplyResources(Me.CheckBox92, "CheckBox92")
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'ComboBox76
        '
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {resources.GetString("ComboBox76.Items"), resources.GetString("ComboBox76.Items1"), resources.GetString("ComboBox76.Items2")})
        resources.ApplyResources(Me.ComboBox76, "ComboBox76")
        Me.ComboBox76.Name = "ComboBox76"
        '
        'CheckBox88
        '
        resources.ApplyResources(Me.CheckBox88, "CheckBox88")
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'ComboBox58
        '
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Items.AddRange(New Object() {resources.GetString("ComboBox58.Items"), resources.GetString("ComboBox58.Items1"), resources.GetString("ComboBox58.Items2")})
        resources.ApplyResources(Me.ComboBox58, "ComboBox58")
        Me.ComboBox58.Name = "ComboBox58"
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
        'CheckBox47
        '
        resources.ApplyResources(Me.CheckBox47, "CheckBox47")
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.CheckBox108)
        Me.GroupBox21.Controls.Add(Me.Label296)
        Me.GroupBox21.Controls.Add(Me.Label49)
        Me.GroupBox21.Controls.Add(Me.CheckBox18)
        Me.GroupBox21.Controls.Add(Me.Label275)
        Me.GroupBox21.Controls.Add(Me.CheckBox125)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'CheckBox108
        '
        resources.ApplyResources(Me.CheckBox108, "CheckBox108")
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        resources.ApplyResources(Me.CheckBox18, "CheckBox18")
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        resources.ApplyResources(Me.CheckBox125, "CheckBox125")
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.CheckBox130)
        Me.GroupBox20.Controls.Add(Me.TextBox103)
        Me.GroupBox20.Controls.Add(Me.TextBox102)
        Me.GroupBox20.Controls.Add(Me.ComboBox70)
        Me.GroupBox20.Controls.Add(Me.Label299)
        Me.GroupBox20.Controls.Add(Me.Label298)
        Me.GroupBox20.Controls.Add(Me.Label297)
        Me.GroupBox20.Controls.Add(Me.TextBox79)
        Me.GroupBox20.Controls.Add(Me.Label230)
        Me.GroupBox20.Controls.Add(Me.TextBox77)
        Me.GroupBox20.Controls.Add(Me.TextBox76)
        Me.GroupBox20.Controls.Add(Me.Label225)
        Me.GroupBox20.Controls.Add(Me.Label224)
        Me.GroupBox20.Controls.Add(Me.TextBox62)
        Me.GroupBox20.Controls.Add(Me.Label176)
        Me.GroupBox20.Controls.Add(Me.Label1)
        Me.GroupBox20.Controls.Add(Me.ComboBox1)
        Me.GroupBox20.Controls.Add(Me.Label2)
        Me.GroupBox20.Controls.Add(Me.Label3)
        Me.GroupBox20.Controls.Add(Me.Label4)
        Me.GroupBox20.Controls.Add(Me.TextBox1)
        Me.GroupBox20.Controls.Add(Me.TextBox2)
        Me.GroupBox20.Controls.Add(Me.TextBox3)
        Me.GroupBox20.Controls.Add(Me.Label41)
        Me.GroupBox20.Controls.Add(Me.CheckBox15)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        '
        'TextBox103
        '
        resources.ApplyResources(Me.TextBox103, "TextBox103")
        Me.TextBox103.Name = "TextBox103"
        '
        'TextBox102
        '
        resources.ApplyResources(Me.TextBox102, "TextBox102")
        Me.TextBox102.Name = "TextBox102"
        '
        'ComboBox70
        '
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Items.AddRange(New Object() {resources.GetString("ComboBox70.Items"), resources.GetString("ComboBox70.Items1"), resources.GetString("ComboBox70.Items2"), resources.GetString("ComboBox70.Items3")})
        resources.ApplyResources(Me.ComboBox70, "ComboBox70")
        Me.ComboBox70.Name = "ComboBox70"
        '
        'TextBox79
        '
        resources.ApplyResources(Me.TextBox79, "TextBox79")
        Me.TextBox79.Name = "TextBox79"
        '
        'TextBox77
        '
        resources.ApplyResources(Me.TextBox77, "TextBox77")
        Me.TextBox77.Name = "TextBox77"
        '
        'TextBox76
        '
        resources.ApplyResources(Me.TextBox76, "TextBox76")
        Me.TextBox76.Name = "TextBox76"
        '
        'TextBox62
        '
        resources.ApplyResources(Me.TextBox62, "TextBox62")
        Me.TextBox62.Name = "TextBox62"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5"), resources.GetString("ComboBox1.Items6")})
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label160)
        Me.GroupBox1.Controls.Add(Me.Label156)
        Me.GroupBox1.Controls.Add(Me.Label149)
        Me.GroupBox1.Controls.Add(Me.Label139)
        Me.GroupBox1.Controls.Add(Me.CheckBox43)
        Me.GroupBox1.Controls.Add(Me.Label140)
        Me.GroupBox1.Controls.Add(Me.Label141)
        Me.GroupBox1.Controls.Add(Me.Label142)
        Me.GroupBox1.Controls.Add(Me.Label143)
        Me.GroupBox1.Controls.Add(Me.TextBox55)
        Me.GroupBox1.Controls.Add(Me.TextBox52)
        Me.GroupBox1.Controls.Add(Me.TextBox54)
        Me.GroupBox1.Controls.Add(Me.TextBox53)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label160
        '
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.Color.Transparent
        Me.Label160.Name = "Label160"
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.ForeColor = System.Drawing.Color.Transparent
        Me.Label156.Name = "Label156"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.Transparent
        Me.Label149.Name = "Label149"
        '
        'CheckBox43
        '
        resources.ApplyResources(Me.CheckBox43, "CheckBox43")
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'TextBox55
        '
        resources.ApplyResources(Me.TextBox55, "TextBox55")
        Me.TextBox55.Name = "TextBox55"
        '
        'TextBox52
        '
        resources.ApplyResources(Me.TextBox52, "TextBox52")
        Me.TextBox52.Name = "TextBox52"
        '
        'TextBox54
        '
        resources.ApplyResources(Me.TextBox54, "TextBox54")
        Me.TextBox54.Name = "TextBox54"
        '
        'TextBox53
        '
        resources.ApplyResources(Me.TextBox53, "TextBox53")
        Me.TextBox53.Name = "TextBox53"
        '
        'TabControl1
        '
        Me.TabControl1.AllowDrop = True
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.General2)
        Me.TabControl1.Controls.Add(Me.General3)
        Me.TabControl1.Controls.Add(Me.InputDevices)
        Me.TabControl1.Controls.Add(Me.Display)
        Me.TabControl1.Controls.Add(Me.TCX)
        Me.TabControl1.Controls.Add(Me.Time)
        Me.TabControl1.Controls.Add(Me.Network)
        Me.TabControl1.Controls.Add(Me.Services)
        Me.TabControl1.Controls.Add(Me.Printing)
        Me.TabControl1.Controls.Add(Me.Wireless)
        Me.TabControl1.Controls.Add(Me.GeneralSession)
        Me.TabControl1.Controls.Add(Me.ICA)
        Me.TabControl1.Controls.Add(Me.RDP)
        Me.TabControl1.Controls.Add(Me.Troubleshooting)
        Me.TabControl1.Controls.Add(Me.DDClite)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TCX
        '
        Me.TCX.Controls.Add(Me.GroupBox29)
        resources.ApplyResources(Me.TCX, "TCX")
        Me.TCX.Name = "TCX"
        Me.TCX.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.GroupBox39)
        Me.GroupBox29.Controls.Add(Me.GroupBox38)
        Me.GroupBox29.Controls.Add(Me.TextBox60)
        Me.GroupBox29.Controls.Add(Me.Label163)
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabStop = False
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Label214)
        Me.GroupBox39.Controls.Add(Me.Label215)
        Me.GroupBox39.Controls.Add(Me.ComboBox63)
        Me.GroupBox39.Controls.Add(Me.CheckBox66)
        Me.GroupBox39.Controls.Add(Me.Label239)
        Me.GroupBox39.Controls.Add(Me.CheckBox67)
        Me.GroupBox39.Controls.Add(Me.CheckBox85)
        Me.GroupBox39.Controls.Add(Me.CheckBox75)
        Me.GroupBox39.Controls.Add(Me.CheckBox84)
        Me.GroupBox39.Controls.Add(Me.CheckBox76)
        Me.GroupBox39.Controls.Add(Me.CheckBox83)
        Me.GroupBox39.Controls.Add(Me.CheckBox77)
        Me.GroupBox39.Controls.Add(Me.CheckBox82)
        Me.GroupBox39.Controls.Add(Me.CheckBox78)
        Me.GroupBox39.Controls.Add(Me.CheckBox81)
        Me.GroupBox39.Controls.Add(Me.CheckBox79)
        Me.GroupBox39.Controls.Add(Me.CheckBox80)
        resources.ApplyResources(Me.GroupBox39, "GroupBox39")
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.TabStop = False
        '
        'ComboBox63
        '
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {resources.GetString("ComboBox63.Items"), resources.GetString("ComboBox63.Items1"), resources.GetString("ComboBox63.Items2"), resources.GetString("ComboBox63.Items3"), resources.GetString("ComboBox63.Items4"), resources.GetString("ComboBox63.Items5"), resources.GetString("ComboBox63.Items6")})
        resources.ApplyResources(Me.ComboBox63, "ComboBox63")
        Me.ComboBox63.Name = "ComboBox63"
        '
        'CheckBox66
        '
        resources.ApplyResources(Me.CheckBox66, "CheckBox66")
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        resources.ApplyResources(Me.CheckBox67, "CheckBox67")
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        resources.ApplyResources(Me.CheckBox85, "CheckBox85")
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        resources.ApplyResources(Me.CheckBox75, "CheckBox75")
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        resources.ApplyResources(Me.CheckBox84, "CheckBox84")
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        resources.ApplyResources(Me.CheckBox76, "CheckBox76")
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        resources.ApplyResources(Me.CheckBox83, "CheckBox83")
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        resources.ApplyResources(Me.CheckBox77, "CheckBox77")
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        resources.ApplyResources(Me.CheckBox82, "CheckBox82")
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        resources.ApplyResources(Me.CheckBox78, "CheckBox78")
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        resources.ApplyResources(Me.CheckBox81, "CheckBox81")
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        resources.ApplyResources(Me.CheckBox79, "CheckBox79")
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        resources.ApplyResources(Me.CheckBox80, "CheckBox80")
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.ComboBox82)
        Me.GroupBox38.Controls.Add(Me.Label323)
        Me.GroupBox38.Controls.Add(Me.CheckBox114)
        Me.GroupBox38.Controls.Add(Me.CheckBox113)
        Me.GroupBox38.Controls.Add(Me.Label307)
        Me.GroupBox38.Controls.Add(Me.Label219)
        Me.GroupBox38.Controls.Add(Me.TextBox73)
        Me.GroupBox38.Controls.Add(Me.Label235)
        Me.GroupBox38.Controls.Add(Me.Label220)
        Me.GroupBox38.Controls.Add(Me.Label236)
        Me.GroupBox38.Controls.Add(Me.TextBox83)
        Me.GroupBox38.Controls.Add(Me.Label237)
        Me.GroupBox38.Controls.Add(Me.TextBox82)
        Me.GroupBox38.Controls.Add(Me.Label238)
        Me.GroupBox38.Controls.Add(Me.TextBox81)
        Me.GroupBox38.Controls.Add(Me.TextBox80)
        resources.ApplyResources(Me.GroupBox38, "GroupBox38")
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.TabStop = False
        '
        'ComboBox82
        '
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Items.AddRange(New Object() {resources.GetString("ComboBox82.Items"), resources.GetString("ComboBox82.Items1")})
        resources.ApplyResources(Me.ComboBox82, "ComboBox82")
        Me.ComboBox82.Name = "ComboBox82"
        '
        'CheckBox114
        '
        resources.ApplyResources(Me.CheckBox114, "CheckBox114")
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        resources.ApplyResources(Me.CheckBox113, "CheckBox113")
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'TextBox73
        '
        resources.ApplyResources(Me.TextBox73, "TextBox73")
        Me.TextBox73.Name = "TextBox73"
        '
        'Label235
        '
        resources.ApplyResources(Me.Label235, "Label235")
        Me.Label235.Name = "Label235"
        '
        'Label220
        '
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.Name = "Label220"
        '
        'Label236
        '
        resources.ApplyResources(Me.Label236, "Label236")
        Me.Label236.Name = "Label236"
        '
        'TextBox83
        '
        resources.ApplyResources(Me.TextBox83, "TextBox83")
        Me.TextBox83.Name = "TextBox83"
        '
        'Label237
        '
        resources.ApplyResources(Me.Label237, "Label237")
        Me.Label237.Name = "Label237"
        '
        'TextBox82
        '
        resources.ApplyResources(Me.TextBox82, "TextBox82")
        Me.TextBox82.Name = "TextBox82"
        '
        'Label238
        '
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.Name = "Label238"
        '
        'TextBox81
        '
        resources.ApplyResources(Me.TextBox81, "TextBox81")
        Me.TextBox81.Name = "TextBox81"
        '
        'TextBox80
        '
        resources.ApplyResources(Me.TextBox80, "TextBox80")
        Me.TextBox80.Name = "TextBox80"
        '
        'TextBox60
        '
        resources.ApplyResources(Me.TextBox60, "TextBox60")
        Me.TextBox60.Name = "TextBox60"
        '
        'Services
        '
        Me.Services.Controls.Add(Me.GroupBox24)
        resources.ApplyResources(Me.Services, "Services")
        Me.Services.Name = "Services"
        Me.Services.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.CheckBox107)
        Me.GroupBox24.Controls.Add(Me.TextBox61)
        Me.GroupBox24.Controls.Add(Me.Label175)
        Me.GroupBox24.Controls.Add(Me.Label295)
        Me.GroupBox24.Controls.Add(Me.CheckBox59)
        Me.GroupBox24.Controls.Add(Me.CheckBox58)
        Me.GroupBox24.Controls.Add(Me.CheckBox57)
        Me.GroupBox24.Controls.Add(Me.CheckBox56)
        Me.GroupBox24.Controls.Add(Me.Label171)
        Me.GroupBox24.Controls.Add(Me.Label172)
        Me.GroupBox24.Controls.Add(Me.Label174)
        Me.GroupBox24.Controls.Add(Me.Label173)
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.TabStop = False
        '
        'CheckBox107
        '
        resources.ApplyResources(Me.CheckBox107, "CheckBox107")
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'TextBox61
        '
        resources.ApplyResources(Me.TextBox61, "TextBox61")
        Me.TextBox61.Name = "TextBox61"
        '
        'CheckBox59
        '
        resources.ApplyResources(Me.CheckBox59, "CheckBox59")
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        resources.ApplyResources(Me.CheckBox58, "CheckBox58")
    End Sub

End Class
