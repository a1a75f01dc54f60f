Partial Class Linux
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux))
        Me.SMB.Controls.Add(Me.Label372)
        Me.SMB.Controls.Add(Me.Label373)
        Me.SMB.Name = "SMB"
        Me.ToolTip1.SetToolTip(Me.SMB, resources.GetString("SMB.ToolTip"))
        Me.SMB.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox155, "TextBox155")
        Me.TextBox155.Name = "TextBox155"
        Me.ToolTip1.SetToolTip(Me.TextBox155, resources.GetString("TextBox155.ToolTip"))
        resources.ApplyResources(Me.TextBox154, "TextBox154")
        Me.TextBox154.Name = "TextBox154"
        Me.ToolTip1.SetToolTip(Me.TextBox154, resources.GetString("TextBox154.ToolTip"))
        resources.ApplyResources(Me.TextBox170, "TextBox170")
        Me.TextBox170.Name = "TextBox170"
        Me.ToolTip1.SetToolTip(Me.TextBox170, resources.GetString("TextBox170.ToolTip"))
        resources.ApplyResources(Me.TextBox171, "TextBox171")
        Me.TextBox171.Name = "TextBox171"
        Me.ToolTip1.SetToolTip(Me.TextBox171, resources.GetString("TextBox171.ToolTip"))
        resources.ApplyResources(Me.TextBox172, "TextBox172")
        Me.TextBox172.Name = "TextBox172"
        Me.ToolTip1.SetToolTip(Me.TextBox172, resources.GetString("TextBox172.ToolTip"))
        resources.ApplyResources(Me.TextBox173, "TextBox173")
        Me.TextBox173.Name = "TextBox173"
        Me.ToolTip1.SetToolTip(Me.TextBox173, resources.GetString("TextBox173.ToolTip"))
        resources.ApplyResources(Me.ComboBox75, "ComboBox75")
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {resources.GetString("ComboBox75.Items"), resources.GetString("ComboBox75.Items1"), resources.GetString("ComboBox75.Items2"), resources.GetString("ComboBox75.Items3")})
        Me.ComboBox75.Name = "ComboBox75"
        Me.ToolTip1.SetToolTip(Me.ComboBox75, resources.GetString("ComboBox75.ToolTip"))
        resources.ApplyResources(Me.CheckBox139, "CheckBox139")
        Me.CheckBox139.Name = "CheckBox139"
        Me.ToolTip1.SetToolTip(Me.CheckBox139, resources.GetString("CheckBox139.ToolTip"))
        Me.CheckBox139.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label370, "Label370")
        Me.Label370.Name = "Label370"
        Me.ToolTip1.SetToolTip(Me.Label370, resources.GetString("Label370.ToolTip"))
        resources.ApplyResources(Me.Label371, "Label371")
        Me.Label371.Name = "Label371"
        Me.ToolTip1.SetToolTip(Me.Label371, resources.GetString("Label371.ToolTip"))
        resources.ApplyResources(Me.TabPage34, "TabPage34")
        Me.TabPage34.Controls.Add(Me.ComboBox76)
        Me.TabPage34.Controls.Add(Me.CheckBox140)
        Me.TabPage34.Controls.Add(Me.TextBox174)
        Me.TabPage34.Controls.Add(Me.Label374)
        Me.TabPage34.Controls.Add(Me.Label375)
        Me.TabPage34.Controls.Add(Me.Label376)
        Me.TabPage34.Name = "TabPage34"
        Me.ToolTip1.SetToolTip(Me.TabPage34, resources.GetString("TabPage34.ToolTip"))
        Me.TabPage34.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ComboBox76, "ComboBox76")
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {resources.GetString("ComboBox76.Items"), resources.GetString("ComboBox76.Items1"), resources.GetString("ComboBox76.Items2"), resources.GetString("ComboBox76.Items3"), resources.GetString("ComboBox76.Items4"), resources.GetString("ComboBox76.Items5"), resources.GetString("ComboBox76.Items6"), resources.GetString("ComboBox76.Items7"), resources.GetString("ComboBox76.Items8"), resources.GetString("ComboBox76.Items9"), resources.GetString("ComboBox76.Items10"), resources.GetString("ComboBox76.Items11")})
        Me.ComboBox76.Name = "ComboBox76"
        Me.ToolTip1.SetToolTip(Me.ComboBox76, resources.GetString("ComboBox76.ToolTip"))
        resources.ApplyResources(Me.CheckBox140, "CheckBox140")
        Me.CheckBox140.Checked = True
        Me.CheckBox140.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox140.Name = "CheckBox140"
        Me.ToolTip1.SetToolTip(Me.CheckBox140, resources.GetString("CheckBox140.ToolTip"))
        Me.CheckBox140.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox174, "TextBox174")
        Me.TextBox174.Name = "TextBox174"
        Me.ToolTip1.SetToolTip(Me.TextBox174, resources.GetString("TextBox174.ToolTip"))
        resources.ApplyResources(Me.Label374, "Label374")
        Me.Label374.Name = "Label374"
        Me.ToolTip1.SetToolTip(Me.Label374, resources.GetString("Label374.ToolTip"))
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.ToolTip1.SetToolTip(Me.MenuStrip1, resources.GetString("MenuStrip1.ToolTip"))
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.GenerateToolStripMenuItem, Me.BackToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        resources.ApplyResources(Me.OpenToolStripMenuItem, "OpenToolStripMenuItem")
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        resources.ApplyResources(Me.GenerateToolStripMenuItem, "GenerateToolStripMenuItem")
        Me.GenerateToolStripMenuItem.Name = "GenerateToolStripMenuItem"
        resources.ApplyResources(Me.BackToolStripMenuItem, "BackToolStripMenuItem")
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ViewToolStripMenuItem, "ViewToolStripMenuItem")
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisplayLoadedFileToolStripMenuItem, Me.DisplayConfiguredFileToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        resources.ApplyResources(Me.DisplayLoadedFileToolStripMenuItem, "DisplayLoadedFileToolStripMenuItem")
        Me.DisplayLoadedFileToolStripMenuItem.Name = "DisplayLoadedFileToolStripMenuItem"
        resources.ApplyResources(Me.DisplayConfiguredFileToolStripMenuItem, "DisplayConfiguredFileToolStripMenuItem")
        Me.DisplayConfiguredFileToolStripMenuItem.Name = "DisplayConfiguredFileToolStripMenuItem"
        resources.ApplyResources(Me.ExtrasToolStripMenuItem, "ExtrasToolStripMenuItem")
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        resources.ApplyResources(Me.SettingsToolStripMenuItem, "SettingsToolStripMenuItem")
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckForUpdatesToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.CheckForUpdatesToolStripMenuItem, "CheckForUpdatesToolStripMenuItem")
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        resources.ApplyResources(Me.FeedbackToolStripMenuItem, "FeedbackToolStripMenuItem")
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Name = "CheckBox5"
        Me.ToolTip1.SetToolTip(Me.CheckBox5, resources.GetString("CheckBox5.ToolTip"))
        Me.CheckBox5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.Name = "CheckBox33"
        Me.ToolTip1.SetToolTip(Me.CheckBox33, resources.GetString("CheckBox33.ToolTip"))
        Me.CheckBox33.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox316, "TextBox316")
        Me.TextBox316.Name = "TextBox316"
        Me.ToolTip1.SetToolTip(Me.TextBox316, resources.GetString("TextBox316.ToolTip"))
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.Name = "CheckBox35"
        Me.ToolTip1.SetToolTip(Me.CheckBox35, resources.GetString("CheckBox35.ToolTip"))
        Me.CheckBox35.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        resources.ApplyResources(Me.ColumnHeader2, "ColumnHeader2")
        resources.ApplyResources(Me.FolderBrowserDialog1, "FolderBrowserDialog1")
        Me.OpenFileDialog1.DefaultExt = "ini"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        Me.OpenFileDialog1.InitialDirectory = "c:\"
        Me.OpenFileDialog1.RestoreDirectory = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linux"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TabControl1.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.General2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Display.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Time.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.Network.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Printing.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.Local.ResumeLayout(False)
        Me.Local.PerformLayout()
        Me.LPD.ResumeLayout(False)
        Me.LPD.PerformLayout()
        Me.Winprint.ResumeLayout(False)
        Me.Winprint.PerformLayout()
        Me.JetDirect.ResumeLayout(False)
        Me.JetDirect.PerformLayout()
        Me.Wireless.ResumeLayout(False)
        Me.Wireless.PerformLayout()
        Me.ICA.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.RDP.ResumeLayout(False)
        Me.Firefox.ResumeLayout(False)
        Me.Firefox.PerformLayout()
        Me.Terminal_Emulation.ResumeLayout(False)
        Me.SSH.ResumeLayout(False)
        Me.XDMCP.ResumeLayout(False)
        Me.VNCViewer.ResumeLayout(False)
        Me.NoMachine.ResumeLayout(False)
        Me.TabPage32.ResumeLayout(False)
        Me.TabPage32.PerformLayout()
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage33.PerformLayout()
        Me.SMB.ResumeLayout(False)
        Me.SMB.PerformLayout()
        Me.TabPage34.ResumeLayout(False)
        Me.TabPage34.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
