Partial Class WTOS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WTOS))
        '
        'DisplayConfiguredFileToolStripMenuItem
        '
        Me.DisplayConfiguredFileToolStripMenuItem.Name = "DisplayConfiguredFileToolStripMenuItem"
        resources.ApplyResources(Me.DisplayConfiguredFileToolStripMenuItem, "DisplayConfiguredFileToolStripMenuItem")
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        resources.ApplyResources(Me.ExtrasToolStripMenuItem, "ExtrasToolStripMenuItem")
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        resources.ApplyResources(Me.SettingsToolStripMenuItem, "SettingsToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralTipsToolStripMenuItem, Me.HowToConfigureDDCLiteToolStripMenuItem, Me.UpdateToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'GeneralTipsToolStripMenuItem
        '
        Me.GeneralTipsToolStripMenuItem.Name = "GeneralTipsToolStripMenuItem"
        resources.ApplyResources(Me.GeneralTipsToolStripMenuItem, "GeneralTipsToolStripMenuItem")
        '
        'HowToConfigureDDCLiteToolStripMenuItem
        '
        Me.HowToConfigureDDCLiteToolStripMenuItem.Name = "HowToConfigureDDCLiteToolStripMenuItem"
        resources.ApplyResources(Me.HowToConfigureDDCLiteToolStripMenuItem, "HowToConfigureDDCLiteToolStripMenuItem")
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        resources.ApplyResources(Me.UpdateToolStripMenuItem, "UpdateToolStripMenuItem")
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        resources.ApplyResources(Me.FeedbackToolStripMenuItem, "FeedbackToolStripMenuItem")
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        '
        'RDP
        '
        Me.RDP.Controls.Add(Me.CheckBox129)
        Me.RDP.Controls.Add(Me.Label343)
        Me.RDP.Controls.Add(Me.ComboBox68)
        Me.RDP.Controls.Add(Me.Label248)
        Me.RDP.Controls.Add(Me.TextBox74)
        Me.RDP.Controls.Add(Me.Label221)
        Me.RDP.Controls.Add(Me.Edit_WTOS_RDP)
        Me.RDP.Controls.Add(Me.Button5)
        Me.RDP.Controls.Add(Me.Button3)
        Me.RDP.Controls.Add(Me.ListView1)
        resources.ApplyResources(Me.RDP, "RDP")
        Me.RDP.Name = "RDP"
        Me.RDP.UseVisualStyleBackColor = True
        '
        'CheckBox129
        '
        resources.ApplyResources(Me.CheckBox129, "CheckBox129")
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'ComboBox68
        '
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Items.AddRange(New Object() {resources.GetString("ComboBox68.Items"), resources.GetString("ComboBox68.Items1"), resources.GetString("ComboBox68.Items2")})
        resources.ApplyResources(Me.ComboBox68, "ComboBox68")
        Me.ComboBox68.Name = "ComboBox68"
        '
        'TextBox74
        '
        resources.ApplyResources(Me.TextBox74, "TextBox74")
        Me.TextBox74.Name = "TextBox74"
        '
        'Edit_WTOS_RDP
        '
        resources.ApplyResources(Me.Edit_WTOS_RDP, "Edit_WTOS_RDP")
        Me.Edit_WTOS_RDP.Name = "Edit_WTOS_RDP"
        Me.Edit_WTOS_RDP.UseVisualStyleBackColor = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.AutoArrange = False
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Nr, Me.Description, Me.Host})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        resources.ApplyResources(Me.ListView1, "ListView1")
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.TabStop = False
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Nr
        '
        resources.ApplyResources(Me.Nr, "Nr")
        '
        'Description
        '
        resources.ApplyResources(Me.Description, "Description")
        '
        'Host
        '
        resources.ApplyResources(Me.Host, "Host")
        '
        'ICA
        '
        Me.ICA.Controls.Add(Me.TabControl5)
        resources.ApplyResources(Me.ICA, "ICA")
        Me.ICA.Name = "ICA"
        Me.ICA.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage5)
        Me.TabControl5.Controls.Add(Me.TabPage6)
        resources.ApplyResources(Me.TabControl5, "TabControl5")
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TextBox116)
        Me.TabPage5.Controls.Add(Me.Label356)
        Me.TabPage5.Controls.Add(Me.CheckBox124)
        Me.TabPage5.Controls.Add(Me.Label342)
        Me.TabPage5.Controls.Add(Me.ComboBox85)
        Me.TabPage5.Controls.Add(Me.Label341)
        Me.TabPage5.Controls.Add(Me.ComboBox84)
        Me.TabPage5.Controls.Add(Me.CheckBox123)
        Me.TabPage5.Controls.Add(Me.Label340)
        Me.TabPage5.Controls.Add(Me.CheckBox115)
        Me.TabPage5.Controls.Add(Me.Label308)
        Me.TabPage5.Controls.Add(Me.CheckBox111)
        Me.TabPage5.Controls.Add(Me.Label302)
        Me.TabPage5.Controls.Add(Me.Label208)
        Me.TabPage5.Controls.Add(Me.CheckBox103)
        Me.TabPage5.Controls.Add(Me.Label260)
        Me.TabPage5.Controls.Add(Me.Label207)
        Me.TabPage5.Controls.Add(Me.CheckBox4)
        Me.TabPage5.Controls.Add(Me.Label290)
        Me.TabPage5.Controls.Add(Me.Label227)
        Me.TabPage5.Controls.Add(Me.Label206)
        Me.TabPage5.Controls.Add(Me.CheckBox65)
        Me.TabPage5.Controls.Add(Me.Label202)
        Me.TabPage5.Controls.Add(Me.Label213)
        Me.TabPage5.Controls.Add(Me.Label201)
        Me.TabPage5.Controls.Add(Me.ComboBox54)
        Me.TabPage5.Controls.Add(Me.TextBox85)
        Me.TabPage5.Controls.Add(Me.TextBox71)
        Me.TabPage5.Controls.Add(Me.Label200)
        Me.TabPage5.Controls.Add(Me.Label191)
        Me.TabPage5.Controls.Add(Me.Label244)
        Me.TabPage5.Controls.Add(Me.Label190)
        Me.TabPage5.Controls.Add(Me.CheckBox74)
        Me.TabPage5.Controls.Add(Me.ComboBox53)
        Me.TabPage5.Controls.Add(Me.CheckBox73)
        Me.TabPage5.Controls.Add(Me.Label155)
        Me.TabPage5.Controls.Add(Me.CheckBox72)
        Me.TabPage5.Controls.Add(Me.CheckBox70)
        Me.TabPage5.Controls.Add(Me.ComboBox71)
        Me.TabPage5.Controls.Add(Me.Label199)
        Me.TabPage5.Controls.Add(Me.ComboBox62)
        Me.TabPage5.Controls.Add(Me.Label197)
        Me.TabPage5.Controls.Add(Me.Label196)
        Me.TabPage5.Controls.Add(Me.TextBox70)
        Me.TabPage5.Controls.Add(Me.CheckBox69)
        Me.TabPage5.Controls.Add(Me.Label188)
        Me.TabPage5.Controls.Add(Me.TextBox99)
        Me.TabPage5.Controls.Add(Me.CheckBox49)
        Me.TabPage5.Controls.Add(Me.CheckBox1)
        Me.TabPage5.Controls.Add(Me.TextBox97)
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.CheckBox48)
        Me.TabPage5.Controls.Add(Me.CheckBox68)
        Me.TabPage5.Controls.Add(Me.Label159)
        Me.TabPage5.Controls.Add(Me.Label195)
        Me.TabPage5.Controls.Add(Me.Label154)
        Me.TabPage5.Controls.Add(Me.CheckBox71)
        Me.TabPage5.Controls.Add(Me.Label205)
        Me.TabPage5.Controls.Add(Me.Label204)
        Me.TabPage5.Controls.Add(Me.TextBox58)
        Me.TabPage5.Controls.Add(Me.Label203)
        Me.TabPage5.Controls.Add(Me.Label153)
        Me.TabPage5.Controls.Add(Me.ComboBox61)
        Me.TabPage5.Controls.Add(Me.ComboBox60)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TextBox116
        '
        resources.ApplyResources(Me.TextBox116, "TextBox116")
        Me.TextBox116.Name = "TextBox116"
        '
        'CheckBox124
        '
        resources.ApplyResources(Me.CheckBox124, "CheckBox124")
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'ComboBox85
        '
        Me.ComboBox85.FormattingEnabled = True
        Me.ComboBox85.Items.AddRange(New Object() {resources.GetString("ComboBox85.Items"), resources.GetString("ComboBox85.Items1"), resources.GetString("ComboBox85.Items2"), resources.GetString("ComboBox85.Items3")})
        resources.ApplyResources(Me.ComboBox85, "ComboBox85")
        Me.ComboBox85.Name = "ComboBox85"
        '
        'ComboBox84
        '
        Me.ComboBox84.FormattingEnabled = True
        Me.ComboBox84.Items.AddRange(New Object() {resources.GetString("ComboBox84.Items"), resources.GetString("ComboBox84.Items1"), resources.GetString("ComboBox84.Items2"), resources.GetString("ComboBox84.Items3"), resources.GetString("ComboBox84.Items4"), resources.GetString("ComboBox84.Items5")})
        resources.ApplyResources(Me.ComboBox84, "ComboBox84")
        Me.ComboBox84.Name = "ComboBox84"
        '
        'CheckBox123
        '
        resources.ApplyResources(Me.CheckBox123, "CheckBox123")
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        resources.ApplyResources(Me.CheckBox115, "CheckBox115")
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        resources.ApplyResources(Me.CheckBox111, "CheckBox111")
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        resources.ApplyResources(Me.CheckBox103, "CheckBox103")
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label290
        '
        resources.ApplyResources(Me.Label290, "Label290")
        Me.Label290.Name = "Label290"
        '
        'CheckBox65
        '
        resources.ApplyResources(Me.CheckBox65, "CheckBox65")
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'ComboBox54
        '
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {resources.GetString("ComboBox54.Items"), resources.GetString("ComboBox54.Items1")})
        resources.ApplyResources(Me.ComboBox54, "ComboBox54")
        Me.ComboBox54.Name = "ComboBox54"
        '
        'TextBox85
        '
        resources.ApplyResources(Me.TextBox85, "TextBox85")
        Me.TextBox85.Name = "TextBox85"
        '
        'TextBox71
        '
        resources.ApplyResources(Me.TextBox71, "TextBox71")
        Me.TextBox71.Name = "TextBox71"
        '
        'CheckBox74
        '
        resources.ApplyResources(Me.CheckBox74, "CheckBox74")
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'ComboBox53
        '
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Items.AddRange(New Object() {resources.GetString("ComboBox53.Items"), resources.GetString("ComboBox53.Items1")})
        resources.ApplyResources(Me.ComboBox53, "ComboBox53")
        Me.ComboBox53.Name = "ComboBox53"
        '
        'CheckBox73
        '
        resources.ApplyResources(Me.CheckBox73, "CheckBox73")
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        resources.ApplyResources(Me.CheckBox72, "CheckBox72")
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        resources.ApplyResources(Me.CheckBox70, "CheckBox70")
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'ComboBox71
        '
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Items.AddRange(New Object() {resources.GetString("ComboBox71.Items"), resources.GetString("ComboBox71.Items1")})
        resources.ApplyResources(Me.ComboBox71, "ComboBox71")
        Me.ComboBox71.Name = "ComboBox71"
        '
        'ComboBox62
        '
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {resources.GetString("ComboBox62.Items"), resources.GetString("ComboBox62.Items1"), resources.GetString("ComboBox62.Items2"), resources.GetString("ComboBox62.Items3")})
        resources.ApplyResources(Me.ComboBox62, "ComboBox62")
        Me.ComboBox62.Name = "ComboBox62"
        '
        'TextBox70
        '
        resources.ApplyResources(Me.TextBox70, "TextBox70")
        Me.TextBox70.Name = "TextBox70"
        '
        'CheckBox69
        '
        resources.ApplyResources(Me.CheckBox69, "CheckBox69")
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'TextBox99
        '
        resources.ApplyResources(Me.TextBox99, "TextBox99")
        Me.TextBox99.Name = "TextBox99"
        '
        'CheckBox49
        '
        resources.ApplyResources(Me.CheckBox49, "CheckBox49")
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox97
        '
        resources.ApplyResources(Me.TextBox97, "TextBox97")
        Me.TextBox97.Name = "TextBox97"
        '
        'CheckBox48
        '
        resources.ApplyResources(Me.CheckBox48, "CheckBox48")
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        resources.ApplyResources(Me.CheckBox68, "CheckBox68")
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.Name = "Label154"
        '
        'CheckBox71
        '
        resources.ApplyResources(Me.CheckBox71, "CheckBox71")
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'TextBox58
        '
        resources.ApplyResources(Me.TextBox58, "TextBox58")
        Me.TextBox58.Name = "TextBox58"
        '
        'ComboBox61
        '
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {resources.GetString("ComboBox61.Items"), resources.GetString("ComboBox61.Items1"), resources.GetString("ComboBox61.Items2")})
        resources.ApplyResources(Me.ComboBox61, "ComboBox61")
        Me.ComboBox61.Name = "ComboBox61"
        '
        'ComboBox60
        '
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {resources.GetString("ComboBox60.Items"), resources.GetString("ComboBox60.Items1"), resources.GetString("ComboBox60.Items2")})
        resources.ApplyResources(Me.ComboBox60, "ComboBox60")
        Me.ComboBox60.Name = "ComboBox60"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.ListView2)
        Me.TabPage6.Controls.Add(Me.Button9)
        Me.TabPage6.Controls.Add(Me.Button7)
        Me.TabPage6.Controls.Add(Me.Edit_WTOS_ICA)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14})
        Me.ListView2.FullRowSelect = True
        resources.ApplyResources(Me.ListView2, "ListView2")
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        resources.ApplyResources(Me.ColumnHeader11, "ColumnHeader11")
        '
        'ColumnHeader12
        '
        resources.ApplyResources(Me.ColumnHeader12, "ColumnHeader12")
        '
        'ColumnHeader13
        '
        resources.ApplyResources(Me.ColumnHeader13, "ColumnHeader13")
        '
        'ColumnHeader14
        '
        resources.ApplyResources(Me.ColumnHeader14, "ColumnHeader14")
        '
        'Button9
        '
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Edit_WTOS_ICA
        '
        resources.ApplyResources(Me.Edit_WTOS_ICA, "Edit_WTOS_ICA")
        Me.Edit_WTOS_ICA.Name = "Edit_WTOS_ICA"
        Me.Edit_WTOS_ICA.UseVisualStyleBackColor = True
        '
        'GeneralSession
        '
        Me.GeneralSession.Controls.Add(Me.CheckBox146)
        Me.GeneralSession.Controls.Add(Me.Label383)
        Me.GeneralSession.Controls.Add(Me.Label347)
        Me.GeneralSession.Controls.Add(Me.Label346)
        Me.GeneralSession.Controls.Add(Me.TextBox114)
        Me.GeneralSession.Controls.Add(Me.TextBox113)
        Me.GeneralSession.Controls.Add(Me.Label345)
        Me.GeneralSession.Controls.Add(Me.CheckBox131)
        Me.GeneralSession.Controls.Add(Me.Label329)
        Me.GeneralSession.Controls.Add(Me.CheckBox110)
        Me.GeneralSession.Controls.Add(Me.Label301)
        Me.GeneralSession.Controls.Add(Me.CheckBox105)
        Me.GeneralSession.Controls.Add(Me.Label293)
        Me.GeneralSession.Controls.Add(Me.CheckBox104)
        Me.GeneralSession.Controls.Add(Me.Label292)
        Me.GeneralSession.Controls.Add(Me.CheckBox100)
        Me.GeneralSession.Controls.Add(Me.Label284)
        Me.GeneralSession.Controls.Add(Me.ComboBox69)
        Me.GeneralSession.Controls.Add(Me.CheckBox94)
        Me.GeneralSession.Controls.Add(Me.Label265)
        Me.GeneralSession.Controls.Add(Me.NumericUpDown6)
        Me.GeneralSession.Controls.Add(Me.Label240)
        Me.GeneralSession.Controls.Add(Me.CheckBox61)
        Me.GeneralSession.Controls.Add(Me.Label192)
        Me.GeneralSession.Controls.Add(Me.CheckBox60)
        Me.GeneralSession.Controls.Add(Me.Label189)
        Me.GeneralSession.Controls.Add(Me.CheckBox6)
        Me.GeneralSession.Controls.Add(Me.Label18)
        Me.GeneralSession.Controls.Add(Me.CheckBox39)
        Me.GeneralSession.Controls.Add(Me.Label121)
        Me.GeneralSession.Controls.Add(Me.Label120)
        Me.GeneralSession.Controls.Add(Me.CheckBox26)
        Me.GeneralSession.Controls.Add(Me.Label119)
        Me.GeneralSession.Controls.Add(Me.CheckBox25)
        Me.GeneralSession.Controls.Add(Me.Label104)
        Me.GeneralSession.Controls.Add(Me.CheckBox11)
        Me.GeneralSession.Controls.Add(Me.Label35)
        resources.ApplyResources(Me.GeneralSession, "GeneralSession")
        Me.GeneralSession.Name = "GeneralSession"
        Me.GeneralSession.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        resources.ApplyResources(Me.CheckBox146, "CheckBox146")
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'Label347
        '
        resources.ApplyResources(Me.Label347, "Label347")
        Me.Label347.Name = "Label347"
        '
        'Label346
        '
        resources.ApplyResources(Me.Label346, "Label346")
        Me.Label346.Name = "Label346"
        '
        'TextBox114
        '
        resources.ApplyResources(Me.TextBox114, "TextBox114")
        Me.TextBox114.Name = "TextBox114"
        '
        'TextBox113
        '
        resources.ApplyResources(Me.TextBox113, "TextBox113")
        Me.TextBox113.Name = "TextBox113"
        '
        'CheckBox131
        '
        resources.ApplyResources(Me.CheckBox131, "CheckBox131")
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        resources.ApplyResources(Me.CheckBox110, "CheckBox110")
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        resources.ApplyResources(Me.CheckBox105, "CheckBox105")
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        resources.ApplyResources(Me.CheckBox104, "CheckBox104")
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        resources.ApplyResources(Me.CheckBox100, "CheckBox100")
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'ComboBox69
        '
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Items.AddRange(New Object() {resources.GetString("ComboBox69.Items"), resources.GetString("ComboBox69.Items1"), resources.GetString("ComboBox69.Items2")})
        resources.ApplyResources(Me.ComboBox69, "ComboBox69")
        Me.ComboBox69.Name = "ComboBox69"
        '
        'CheckBox94
        '
        resources.ApplyResources(Me.CheckBox94, "CheckBox94")
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'NumericUpDown6
        '
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        '
        'CheckBox61
        '
        resources.ApplyResources(Me.CheckBox61, "CheckBox61")
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        resources.ApplyResources(Me.CheckBox60, "CheckBox60")
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'Label189
        '
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.Name = "Label189"
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        resources.ApplyResources(Me.CheckBox39, "CheckBox39")
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Wireless
        '
        Me.Wireless.Controls.Add(Me.GroupBox32)
        Me.Wireless.Controls.Add(Me.GroupBox31)
        resources.ApplyResources(Me.Wireless, "Wireless")
        Me.Wireless.Name = "Wireless"
        Me.Wireless.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.TextBox119)
        Me.GroupBox32.Controls.Add(Me.Label368)
        Me.GroupBox32.Controls.Add(Me.Label283)
        Me.GroupBox32.Controls.Add(Me.Label282)
        Me.GroupBox32.Controls.Add(Me.Label279)
        Me.GroupBox32.Controls.Add(Me.Label276)
        Me.GroupBox32.Controls.Add(Me.Label274)
        Me.GroupBox32.Controls.Add(Me.CheckBox99)
        Me.GroupBox32.Controls.Add(Me.Label273)
        Me.GroupBox32.Controls.Add(Me.CheckBox98)
        Me.GroupBox32.Controls.Add(Me.Label272)
        Me.GroupBox32.Controls.Add(Me.CheckBox97)
        Me.GroupBox32.Controls.Add(Me.Label271)
        Me.GroupBox32.Controls.Add(Me.CheckBox96)
        Me.GroupBox32.Controls.Add(Me.Label270)
        Me.GroupBox32.Controls.Add(Me.CheckBox30)
        Me.GroupBox32.Controls.Add(Me.Label269)
        Me.GroupBox32.Controls.Add(Me.ComboBox72)
        Me.GroupBox32.Controls.Add(Me.Label268)
        Me.GroupBox32.Controls.Add(Me.TextBox95)
        Me.GroupBox32.Controls.Add(Me.TextBox94)
        Me.GroupBox32.Controls.Add(Me.TextBox90)
        Me.GroupBox32.Controls.Add(Me.TextBox89)
        Me.GroupBox32.Controls.Add(Me.TextBox88)
        Me.GroupBox32.Controls.Add(Me.TextBox87)
        Me.GroupBox32.Controls.Add(Me.TextBox86)
        Me.GroupBox32.Controls.Add(Me.Label259)
        Me.GroupBox32.Controls.Add(Me.Label258)
        Me.GroupBox32.Controls.Add(Me.Label257)
        Me.GroupBox32.Controls.Add(Me.Label253)
        Me.GroupBox32.Controls.Add(Me.Label251)
        Me.GroupBox32.Controls.Add(Me.Label250)
        Me.GroupBox32.Controls.Add(Me.Label249)
        Me.GroupBox32.Controls.Add(Me.ComboBox66)
        Me.GroupBox32.Controls.Add(Me.Label247)
        Me.GroupBox32.Controls.Add(Me.ComboBox65)
        Me.GroupBox32.Controls.Add(Me.Label246)
        Me.GroupBox32.Controls.Add(Me.ComboBox64)
        Me.GroupBox32.Controls.Add(Me.Label245)
        Me.GroupBox32.Controls.Add(Me.TextBox93)
        Me.GroupBox32.Controls.Add(Me.Label256)
        Me.GroupBox32.Controls.Add(Me.TextBox92)
        Me.GroupBox32.Controls.Add(Me.TextBox91)
        Me.GroupBox32.Controls.Add(Me.ComboBox67)
        Me.GroupBox32.Controls.Add(Me.Label255)
        Me.GroupBox32.Controls.Add(Me.Label254)
        Me.GroupBox32.Controls.Add(Me.Label252)
        resources.ApplyResources(Me.GroupBox32, "GroupBox32")
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.TabStop = False
        '
        'TextBox119
        '
        resources.ApplyResources(Me.TextBox119, "TextBox119")
        Me.TextBox119.Name = "TextBox119"
        '
        'Label368
        '
        resources.ApplyResources(Me.Label368, "Label368")
        Me.Label368.Name = "Label368"
        '
        'Label283
        '
        resources.ApplyResources(Me.Label283, "Label283")
        Me.Label283.ForeColor = System.Drawing.Color.Transparent
        Me.Label283.Name = "Label283"
        '
        'Label282
        '
        resources.ApplyResources(Me.Label282, "Label282")
        Me.Label282.ForeColor = System.Drawing.Color.Transparent
        Me.Label282.Name = "Label282"
        '
        'Label279
        '
        resources.ApplyResources(Me.Label279, "Label279")
        Me.Label279.ForeColor = System.Drawing.Color.Transparent
        Me.Label279.Name = "Label279"
        '
        'Label276
        '
        resources.ApplyResources(Me.Label276, "Label276")
        Me.Label276.ForeColor = System.Drawing.Color.Transparent
        Me.Label276.Name = "Label276"
        '
        'Label274
        '
        resources.ApplyResources(Me.Label274, "Label274")
        Me.Label274.ForeColor = System.Drawing.Color.Transparent
        Me.Label274.Name = "Label274"
        '
        'CheckBox99
        '
        resources.ApplyResources(Me.CheckBox99, "CheckBox99")
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        resources.ApplyResources(Me.CheckBox98, "CheckBox98")
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        resources.ApplyResources(Me.CheckBox97, "CheckBox97")
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        resources.ApplyResources(Me.CheckBox96, "CheckBox96")
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'ComboBox72
        '
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Items.AddRange(New Object() {resources.GetString("ComboBox72.Items"), resources.GetString("ComboBox72.Items1")})
        resources.ApplyResources(Me.ComboBox72, "ComboBox72")
        Me.ComboBox72.Name = "ComboBox72"
        '
        'TextBox95
        '
        resources.ApplyResources(Me.TextBox95, "TextBox95")
        Me.TextBox95.Name = "TextBox95"
        '
        'TextBox94
        '
        resources.ApplyResources(Me.TextBox94, "TextBox94")
        Me.TextBox94.Name = "TextBox94"
        '
        'TextBox90
        '
        resources.ApplyResources(Me.TextBox90, "TextBox90")
        Me.TextBox90.Name = "TextBox90"
        '
        'TextBox89
        '
        resources.ApplyResources(Me.TextBox89, "TextBox89")
        Me.TextBox89.Name = "TextBox89"
        '
        'TextBox88
        '
        resources.ApplyResources(Me.TextBox88, "TextBox88")
        Me.TextBox88.Name = "TextBox88"
        '
        'TextBox87
        '
        resources.ApplyResources(Me.TextBox87, "TextBox87")
        Me.TextBox87.Name = "TextBox87"
        '
        'TextBox86
        '
        resources.ApplyResources(Me.TextBox86, "TextBox86")
        Me.TextBox86.Name = "TextBox86"
        '
        'Label258
        '
        resources.ApplyResources(Me.Label258, "Label258")
        Me.Label258.Name = "Label258"
        '
        'Label257
        '
        resources.ApplyResources(Me.Label257, "Label257")
        Me.Label257.Name = "Label257"
        '
        'Label253
        '
        resources.ApplyResources(Me.Label253, "Label253")
        Me.Label253.Name = "Label253"
        '
        'Label251
        '
        resources.ApplyResources(Me.Label251, "Label251")
        Me.Label251.Name = "Label251"
        '
        'Label250
        '
        resources.ApplyResources(Me.Label250, "Label250")
        Me.Label250.Name = "Label250"
        '
        'Label249
        '
        resources.ApplyResources(Me.Label249, "Label249")
        Me.Label249.Name = "Label249"
        '
        'ComboBox66
        '
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Items.AddRange(New Object() {resources.GetString("ComboBox66.Items"), resources.GetString("ComboBox66.Items1")})
        resources.ApplyResources(Me.ComboBox66, "ComboBox66")
        Me.ComboBox66.Name = "ComboBox66"
        '
        'Label247
        '
        resources.ApplyResources(Me.Label247, "Label247")
        Me.Label247.Name = "Label247"
        '
        'ComboBox65
        '
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Items.AddRange(New Object() {resources.GetString("ComboBox65.Items"), resources.GetString("ComboBox65.Items1"), resources.GetString("ComboBox65.Items2"), resources.GetString("ComboBox65.Items3"), resources.GetString("ComboBox65.Items4")})
        resources.ApplyResources(Me.ComboBox65, "ComboBox65")
        Me.ComboBox65.Name = "ComboBox65"
        '
        'Label246
        '
        resources.ApplyResources(Me.Label246, "Label246")
        Me.Label246.Name = "Label246"
        '
        'ComboBox64
        '
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {resources.GetString("ComboBox64.Items"), resources.GetString("ComboBox64.Items1")})
        resources.ApplyResources(Me.ComboBox64, "ComboBox64")
        Me.ComboBox64.Name = "ComboBox64"
        '
        'Label245
        '
        resources.ApplyResources(Me.Label245, "Label245")
        Me.Label245.Name = "Label245"
        '
        'TextBox93
        '
        resources.ApplyResources(Me.TextBox93, "TextBox93")
        Me.TextBox93.Name = "TextBox93"
        '
        'Label256
        '
        resources.ApplyResources(Me.Label256, "Label256")
        Me.Label256.Name = "Label256"
        '
        'TextBox92
        '
        resources.ApplyResources(Me.TextBox92, "TextBox92")
        Me.TextBox92.Name = "TextBox92"
        '
        'TextBox91
        '
        resources.ApplyResources(Me.TextBox91, "TextBox91")
        Me.TextBox91.Name = "TextBox91"
        '
        'ComboBox67
        '
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Items.AddRange(New Object() {resources.GetString("ComboBox67.Items"), resources.GetString("ComboBox67.Items1"), resources.GetString("ComboBox67.Items2"), resources.GetString("ComboBox67.Items3")})
        resources.ApplyResources(Me.ComboBox67, "ComboBox67")
        Me.ComboBox67.Name = "ComboBox67"
        '
        'Label255
        '
        resources.ApplyResources(Me.Label255, "Label255")
        Me.Label255.Name = "Label255"
        '
        'Label254
        '
        resources.ApplyResources(Me.Label254, "Label254")
        Me.Label254.Name = "Label254"
        '
        'Label252
        '
        resources.ApplyResources(Me.Label252, "Label252")
        Me.Label252.Name = "Label252"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label316)
        Me.GroupBox31.Controls.Add(Me.Label315)
        Me.GroupBox31.Controls.Add(Me.Label314)
        Me.GroupBox31.Controls.Add(Me.Label313)
        Me.GroupBox31.Controls.Add(Me.Label312)
        Me.GroupBox31.Controls.Add(Me.CheckBox120)
        Me.GroupBox31.Controls.Add(Me.ComboBox78)
        Me.GroupBox31.Controls.Add(Me.Label309)
        Me.GroupBox31.Controls.Add(Me.TextBox104)
        Me.GroupBox31.Controls.Add(Me.Label306)
        Me.GroupBox31.Controls.Add(Me.ComboBox75)
        Me.GroupBox31.Controls.Add(Me.Label300)
        Me.GroupBox31.Controls.Add(Me.Label26)
        Me.GroupBox31.Controls.Add(Me.Label19)
        Me.GroupBox31.Controls.Add(Me.ComboBox7)
        Me.GroupBox31.Controls.Add(Me.Label20)
        Me.GroupBox31.Controls.Add(Me.ComboBox6)
        Me.GroupBox31.Controls.Add(Me.Label21)
        Me.GroupBox31.Controls.Add(Me.ComboBox5)
        Me.GroupBox31.Controls.Add(Me.Label22)
        Me.GroupBox31.Controls.Add(Me.TextBox19)
        Me.GroupBox31.Controls.Add(Me.Label23)
        Me.GroupBox31.Controls.Add(Me.TextBox18)
        Me.GroupBox31.Controls.Add(Me.Label24)
        Me.GroupBox31.Controls.Add(Me.TextBox17)
        Me.GroupBox31.Controls.Add(Me.Label25)
        Me.GroupBox31.Controls.Add(Me.TextBox16)
        Me.GroupBox31.Controls.Add(Me.TextBox14)
        resources.ApplyResources(Me.GroupBox31, "GroupBox31")
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.TabStop = False
        '
        'Label316
        '
        resources.ApplyResources(Me.Label316, "Label316")
        Me.Label316.ForeColor = System.Drawing.Color.Transparent
        Me.Label316.Name = "Label316"
        '
        'Label315
        '
        resources.ApplyResources(Me.Label315, "Label315")
        Me.Label315.ForeColor = System.Drawing.Color.Transparent
        Me.Label315.Name = "Label315"
        '
        'Label314
        '
        resources.ApplyResources(Me.Label314, "Label314")
        Me.Label314.ForeColor = System.Drawing.Color.Transparent
        Me.Label314.Name = "Label314"
        '
        'Label313
        '
        resources.ApplyResources(Me.Label313, "Label313")
        Me.Label313.ForeColor = System.Drawing.Color.Transparent
        Me.Label313.Name = "Label313"
        '
        'CheckBox120
        '
        resources.ApplyResources(Me.CheckBox120, "CheckBox120")
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'ComboBox78
        '
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Items.AddRange(New Object() {resources.GetString("ComboBox78.Items"), resources.GetString("ComboBox78.Items1")})
        resources.ApplyResources(Me.ComboBox78, "ComboBox78")
        Me.ComboBox78.Name = "ComboBox78"
        '
        'TextBox104
        '
        resources.ApplyResources(Me.TextBox104, "TextBox104")
        Me.TextBox104.Name = "TextBox104"
        '
        'ComboBox75
        '
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {resources.GetString("ComboBox75.Items"), resources.GetString("ComboBox75.Items1"), resources.GetString("ComboBox75.Items2")})
        resources.ApplyResources(Me.ComboBox75, "ComboBox75")
        Me.ComboBox75.Name = "ComboBox75"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {resources.GetString("ComboBox7.Items"), resources.GetString("ComboBox7.Items1")})
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.Name = "ComboBox7"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1"), resources.GetString("ComboBox6.Items2"), resources.GetString("ComboBox6.Items3"), resources.GetString("ComboBox6.Items4"), resources.GetString("ComboBox6.Items5")})
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.Name = "ComboBox6"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2"), resources.GetString("ComboBox5.Items3"), resources.GetString("ComboBox5.Items4"), resources.GetString("ComboBox5.Items5"), resources.GetString("ComboBox5.Items6"), resources.GetString("ComboBox5.Items7"), resources.GetString("ComboBox5.Items8"), resources.GetString("ComboBox5.Items9"), resources.GetString("ComboBox5.Items10"), resources.GetString("ComboBox5.Items11"), resources.GetString("ComboBox5.Items12"), resources.GetString("ComboBox5.Items13")})
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.Name = "ComboBox5"
        '
        'TextBox19
        '
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        '
        'TextBox18
        '
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        '
        'TextBox17
        '
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.TextBox17.Name = "TextBox17"
        '
        'TextBox16
        '
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        '
        'TextBox14
        '
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        '
        'Printing
        '
        Me.Printing.Controls.Add(Me.Label264)
        Me.Printing.Controls.Add(Me.Label210)
        Me.Printing.Controls.Add(Me.CheckBox63)
        Me.Printing.Controls.Add(Me.TextBox167)
        Me.Printing.Controls.Add(Me.TextBox168)
        Me.Printing.Controls.Add(Me.TextBox169)
        Me.Printing.Controls.Add(Me.TextBox36)
        Me.Printing.Controls.Add(Me.Label360)
        Me.Printing.Controls.Add(Me.Label361)
        Me.Printing.Controls.Add(Me.Label362)
        Me.Printing.Controls.Add(Me.Label102)
        Me.Printing.Controls.Add(Me.TabControl2)
        resources.ApplyResources(Me.Printing, "Printing")
        Me.Printing.Name = "Printing"
        Me.Printing.UseVisualStyleBackColor = True
        '
        'Label264
        '
        Me.Label264.ForeColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label264, "Label264")
        Me.Label264.Name = "Label264"
        '
        'CheckBox63
        '
        resources.ApplyResources(Me.CheckBox63, "CheckBox63")
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'TextBox167
        '
        resources.ApplyResources(Me.TextBox167, "TextBox167")
        Me.TextBox167.Name = "TextBox167"
        '
        'TextBox168
        '
        resources.ApplyResources(Me.TextBox168, "TextBox168")
        Me.TextBox168.Name = "TextBox168"
        '
        'TextBox169
        '
        resources.ApplyResources(Me.TextBox169, "TextBox169")
        Me.TextBox169.Name = "TextBox169"
        '
        'TextBox36
        '
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        Me.TextBox36.Name = "TextBox36"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.Local)
        Me.TabControl2.Controls.Add(Me.LPD)
        Me.TabControl2.Controls.Add(Me.SMB)
        Me.TabControl2.Controls.Add(Me.Options)
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'Local
        '
        Me.Local.Controls.Add(Me.TextBox108)
        Me.Local.Controls.Add(Me.Label324)
        Me.Local.Controls.Add(Me.CheckBox29)
        Me.Local.Controls.Add(Me.TextBox31)
        Me.Local.Controls.Add(Me.TextBox32)
        Me.Local.Controls.Add(Me.ComboBox30)
        Me.Local.Controls.Add(Me.CheckBox28)
        Me.Local.Controls.Add(Me.Label82)
        Me.Local.Controls.Add(Me.Label83)
        Me.Local.Controls.Add(Me.Label84)
        Me.Local.Controls.Add(Me.Label85)
        Me.Local.Controls.Add(Me.Label86)
        resources.ApplyResources(Me.Local, "Local")
        Me.Local.Name = "Local"
        Me.Local.UseVisualStyleBackColor = True
        '
        'TextBox108
        '
        resources.ApplyResources(Me.TextBox108, "TextBox108")
        Me.TextBox108.Name = "TextBox108"
        '
        'CheckBox29
        '
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'TextBox31
        '
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.TextBox31.Name = "TextBox31"
        '
        'TextBox32
        '
        resources.ApplyResources(Me.TextBox32, "TextBox32")
        Me.TextBox32.Name = "TextBox32"
        '
        'ComboBox30
        '
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {resources.GetString("ComboBox30.Items"), resources.GetString("ComboBox30.Items1"), resources.GetString("ComboBox30.Items2"), resources.GetString("ComboBox30.Items3")})
        resources.ApplyResources(Me.ComboBox30, "ComboBox30")
        Me.ComboBox30.Name = "ComboBox30"
        '
        'CheckBox28
        '
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'LPD
        '
        Me.LPD.Controls.Add(Me.TextBox56)
        Me.LPD.Controls.Add(Me.Label147)
        Me.LPD.Controls.Add(Me.NumericUpDown3)
        Me.LPD.Controls.Add(Me.Label131)
        Me.LPD.Controls.Add(Me.TextBox166)
        Me.LPD.Controls.Add(Me.Label359)
        Me.LPD.Controls.Add(Me.TextBox29)
        Me.LPD.Controls.Add(Me.TextBox28)
        Me.LPD.Controls.Add(Me.TextBox27)
        Me.LPD.Controls.Add(Me.ComboBox29)
        Me.LPD.Controls.Add(Me.CheckBox27)
        Me.LPD.Controls.Add(Me.Label81)
        Me.LPD.Controls.Add(Me.Label80)
        Me.LPD.Controls.Add(Me.Label79)
        Me.LPD.Controls.Add(Me.Label78)
        Me.LPD.Controls.Add(Me.Label77)
        resources.ApplyResources(Me.LPD, "LPD")
        Me.LPD.Name = "LPD"
        Me.LPD.UseVisualStyleBackColor = True
        '
        'TextBox56
        '
        resources.ApplyResources(Me.TextBox56, "TextBox56")
        Me.TextBox56.Name = "TextBox56"
        '
        'TextBox166
        '
        resources.ApplyResources(Me.TextBox166, "TextBox166")
        Me.TextBox166.Name = "TextBox166"
        '
        'TextBox29
        '
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.TextBox29.Name = "TextBox29"
        '
        'TextBox28
        '
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.TextBox28.Name = "TextBox28"
        '
        'TextBox27
        '
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox27.Name = "TextBox27"
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {resources.GetString("ComboBox29.Items"), resources.GetString("ComboBox29.Items1"), resources.GetString("ComboBox29.Items2"), resources.GetString("ComboBox29.Items3")})
        resources.ApplyResources(Me.ComboBox29, "ComboBox29")
        Me.ComboBox29.Name = "ComboBox29"
        '
        'CheckBox27
        '
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'SMB
        '
        Me.SMB.Controls.Add(Me.TextBox109)
        Me.SMB.Controls.Add(Me.Label325)
        Me.SMB.Controls.Add(Me.Label263)
        Me.SMB.Controls.Add(Me.CheckBox93)
        Me.SMB.Controls.Add(Me.CheckBox17)
        Me.SMB.Controls.Add(Me.Label262)
        Me.SMB.Controls.Add(Me.Label261)
        Me.SMB.Controls.Add(Me.TextBox57)
        Me.SMB.Controls.Add(Me.Label148)
        Me.SMB.Controls.Add(Me.TextBox155)
        Me.SMB.Controls.Add(Me.TextBox154)
        Me.SMB.Controls.Add(Me.TextBox153)
        Me.SMB.Controls.Add(Me.Label278)
        Me.SMB.Controls.Add(Me.Label277)
        Me.SMB.Controls.Add(Me.Label87)
        Me.SMB.Controls.Add(Me.TextBox34)
        Me.SMB.Controls.Add(Me.Label92)
        Me.SMB.Controls.Add(Me.TextBox30)
        Me.SMB.Controls.Add(Me.TextBox33)
        Me.SMB.Controls.Add(Me.ComboBox31)
        Me.SMB.Controls.Add(Me.CheckBox31)
        Me.SMB.Controls.Add(Me.Label88)
        Me.SMB.Controls.Add(Me.Label89)
        Me.SMB.Controls.Add(Me.Label90)
        Me.SMB.Controls.Add(Me.Label91)
        resources.ApplyResources(Me.SMB, "SMB")
        Me.SMB.Name = "SMB"
        Me.SMB.UseVisualStyleBackColor = True
        '
        'TextBox109
        '
        resources.ApplyResources(Me.TextBox109, "TextBox109")
        Me.TextBox109.Name = "TextBox109"
        '
        'Label263
        '
        Me.Label263.ForeColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label263, "Label263")
        Me.Label263.Name = "Label263"
        '
        'CheckBox93
        '
        resources.ApplyResources(Me.CheckBox93, "CheckBox93")
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'Label262
        '
        resources.ApplyResources(Me.Label262, "Label262")
        Me.Label262.Name = "Label262"
        '
        'Label261
        '
        resources.ApplyResources(Me.Label261, "Label261")
        Me.Label261.Name = "Label261"
        '
        'TextBox57
        '
        resources.ApplyResources(Me.TextBox57, "TextBox57")
        Me.TextBox57.Name = "TextBox57"
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.Name = "Label148"
        '
        'TextBox155
        '
        resources.ApplyResources(Me.TextBox155, "TextBox155")
        Me.TextBox155.Name = "TextBox155"
        '
        'TextBox154
        '
        resources.ApplyResources(Me.TextBox154, "TextBox154")
        Me.TextBox154.Name = "TextBox154"
        '
        'TextBox153
        '
        resources.ApplyResources(Me.TextBox153, "TextBox153")
        Me.TextBox153.Name = "TextBox153"
        '
        'TextBox34
        '
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        Me.TextBox34.Name = "TextBox34"
        '
        'TextBox30
        '
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.TextBox30.Name = "TextBox30"
        '
        'TextBox33
        '
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.TextBox33.Name = "TextBox33"
        '
        'ComboBox31
        '
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {resources.GetString("ComboBox31.Items"), resources.GetString("ComboBox31.Items1"), resources.GetString("ComboBox31.Items2"), resources.GetString("ComboBox31.Items3")})
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.Name = "ComboBox31"
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'Options
        '
        Me.Options.Controls.Add(Me.GroupBox30)
        Me.Options.Controls.Add(Me.ComboBox12)
        Me.Options.Controls.Add(Me.Label53)
        resources.ApplyResources(Me.Options, "Options")
        Me.Options.Name = "Options"
        Me.Options.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.TextBox78)
        Me.GroupBox30.Controls.Add(Me.Label228)
        Me.GroupBox30.Controls.Add(Me.Label54)
        Me.GroupBox30.Controls.Add(Me.Label55)
        Me.GroupBox30.Controls.Add(Me.CheckBox20)
        Me.GroupBox30.Controls.Add(Me.TextBox23)
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.TabStop = False
        '
        'TextBox78
        '
        resources.ApplyResources(Me.TextBox78, "TextBox78")
        Me.TextBox78.Name = "TextBox78"
        '
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {resources.GetString("ComboBox12.Items"), resources.GetString("ComboBox12.Items1"), resources.GetString("ComboBox12.Items2"), resources.GetString("ComboBox12.Items3"), resources.GetString("ComboBox12.Items4"), resources.GetString("ComboBox12.Items5"), resources.GetString("ComboBox12.Items6"), resources.GetString("ComboBox12.Items7"), resources.GetString("ComboBox12.Items8"), resources.GetString("ComboBox12.Items9"), resources.GetString("ComboBox12.Items10"), resources.GetString("ComboBox12.Items11")})
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.Name = "ComboBox12"
        '
        'Network
        '
        Me.Network.Controls.Add(Me.TabControl3)
        resources.ApplyResources(Me.Network, "Network")
        Me.Network.Name = "Network"
        Me.Network.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage1)
        Me.TabControl3.Controls.Add(Me.TabPage3)
        Me.TabControl3.Controls.Add(Me.TabPage4)
        Me.TabControl3.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox37)
        Me.TabPage1.Controls.Add(Me.GroupBox34)
        Me.TabPage1.Controls.Add(Me.GroupBox36)
        Me.TabPage1.Controls.Add(Me.GroupBox35)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label13)
        Me.GroupBox37.Controls.Add(Me.TextBox6)
        Me.GroupBox37.Controls.Add(Me.Label136)
        Me.GroupBox37.Controls.Add(Me.ComboBox49)
        Me.GroupBox37.Controls.Add(Me.CheckBox95)
        Me.GroupBox37.Controls.Add(Me.Label43)
        Me.GroupBox37.Controls.Add(Me.Label266)
        Me.GroupBox37.Controls.Add(Me.TextBox96)
        resources.ApplyResources(Me.GroupBox37, "GroupBox37")
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.TabStop = False
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'ComboBox49
        '
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {resources.GetString("ComboBox49.Items"), resources.GetString("ComboBox49.Items1")})
        resources.ApplyResources(Me.ComboBox49, "ComboBox49")
        Me.ComboBox49.Name = "ComboBox49"
        '
        'CheckBox95
        '
        resources.ApplyResources(Me.CheckBox95, "CheckBox95")
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'TextBox96
        '
        resources.ApplyResources(Me.TextBox96, "TextBox96")
        Me.TextBox96.Name = "TextBox96"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.TextBox105)
        Me.GroupBox34.Controls.Add(Me.Label311)
        Me.GroupBox34.Controls.Add(Me.Label16)
        Me.GroupBox34.Controls.Add(Me.TextBox10)
        Me.GroupBox34.Controls.Add(Me.Label158)
        Me.GroupBox34.Controls.Add(Me.TextBox59)
        Me.GroupBox34.Controls.Add(Me.Label231)
        Me.GroupBox34.Controls.Add(Me.ComboBox59)
        Me.GroupBox34.Controls.Add(Me.Label241)
        Me.GroupBox34.Controls.Add(Me.CheckBox89)
        resources.ApplyResources(Me.GroupBox34, "GroupBox34")
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.TabStop = False
        '
        'TextBox105
        '
        resources.ApplyResources(Me.TextBox105, "TextBox105")
        Me.TextBox105.Name = "TextBox105"
        '
        'TextBox10
        '
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        '
        'TextBox59
        '
        resources.ApplyResources(Me.TextBox59, "TextBox59")
        Me.TextBox59.Name = "TextBox59"
        '
        'ComboBox59
        '
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Items.AddRange(New Object() {resources.GetString("ComboBox59.Items"), resources.GetString("ComboBox59.Items1")})
        resources.ApplyResources(Me.ComboBox59, "ComboBox59")
        Me.ComboBox59.Name = "ComboBox59"
        '
        'CheckBox89
        '
        resources.ApplyResources(Me.CheckBox89, "CheckBox89")
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label170)
        Me.GroupBox36.Controls.Add(Me.Label10)
        Me.GroupBox36.Controls.Add(Me.CheckBox102)
        Me.GroupBox36.Controls.Add(Me.TextBox8)
        Me.GroupBox36.Controls.Add(Me.Label289)
        Me.GroupBox36.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox36.Controls.Add(Me.TextBox98)
        Me.GroupBox36.Controls.Add(Me.Label211)
        Me.GroupBox36.Controls.Add(Me.Label288)
        Me.GroupBox36.Controls.Add(Me.CheckBox64)
        resources.ApplyResources(Me.GroupBox36, "GroupBox36")
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.TabStop = False
        '
        'CheckBox102
        '
        resources.ApplyResources(Me.CheckBox102, "CheckBox102")
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        '
        'NumericUpDown5
        '
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        '
        'TextBox98
        '
        resources.ApplyResources(Me.TextBox98, "TextBox98")
        Me.TextBox98.Name = "TextBox98"
        '
        'CheckBox64
        '
        resources.ApplyResources(Me.CheckBox64, "CheckBox64")
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.CheckBox140)
        Me.GroupBox35.Controls.Add(Me.CheckBox139)
        Me.GroupBox35.Controls.Add(Me.Label355)
        Me.GroupBox35.Controls.Add(Me.Label354)
        Me.GroupBox35.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox35.Controls.Add(Me.CheckBox138)
        Me.GroupBox35.Controls.Add(Me.Label351)
        Me.GroupBox35.Controls.Add(Me.Label350)
        Me.GroupBox35.Controls.Add(Me.Label281)
        Me.GroupBox35.Controls.Add(Me.Label5)
        Me.GroupBox35.Controls.Add(Me.Label12)
        Me.GroupBox35.Controls.Add(Me.Label15)
        Me.GroupBox35.Controls.Add(Me.ComboBox2)
        Me.GroupBox35.Controls.Add(Me.CheckBox2)
        Me.GroupBox35.Controls.Add(Me.CheckBox3)
        Me.GroupBox35.Controls.Add(Me.Label132)
        Me.GroupBox35.Controls.Add(Me.TextBox50)
        Me.GroupBox35.Controls.Add(Me.Label133)
        Me.GroupBox35.Controls.Add(Me.TextBox51)
        Me.GroupBox35.Controls.Add(Me.Label280)
        Me.GroupBox35.Controls.Add(Me.CheckBox126)
    End Sub


End Class
