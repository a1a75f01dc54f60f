Imports System.Text
Imports System.Environment
Imports System.IO.File
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports System.Net.Sockets
Imports MySql.Data.MySqlClient


Partial Public Class WTOS

    Inherits System.Windows.Forms.Form
  
   

#Region "From Designer"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WTOS))
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox57, "CheckBox57")
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox56, "CheckBox56")
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.UseVisualStyleBackColor = True
        Me.Troubleshooting.Controls.Add(Me.CheckBox119)
        Me.Troubleshooting.Controls.Add(Me.CheckBox118)
        Me.Troubleshooting.Controls.Add(Me.CheckBox117)
        Me.Troubleshooting.Controls.Add(Me.CheckBox116)
        Me.Troubleshooting.Controls.Add(Me.Label310)
        Me.Troubleshooting.Controls.Add(Me.ComboBox77)
        Me.Troubleshooting.Controls.Add(Me.Label305)
        Me.Troubleshooting.Controls.Add(Me.Label34)
        Me.Troubleshooting.Controls.Add(Me.CheckBox10)
        resources.ApplyResources(Me.Troubleshooting, "Troubleshooting")
        Me.Troubleshooting.Name = "Troubleshooting"
        Me.Troubleshooting.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox119, "CheckBox119")
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox118, "CheckBox118")
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox117, "CheckBox117")
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox116, "CheckBox116")
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label310, "Label310")
        Me.Label310.Name = "Label310"
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {resources.GetString("ComboBox77.Items"), resources.GetString("ComboBox77.Items1")})
        resources.ApplyResources(Me.ComboBox77, "ComboBox77")
        Me.ComboBox77.Name = "ComboBox77"
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.DDClite.Controls.Add(Me.TabControl4)
        resources.ApplyResources(Me.DDClite, "DDClite")
        Me.DDClite.Name = "DDClite"
        Me.DDClite.UseVisualStyleBackColor = True
        Me.TabControl4.Controls.Add(Me.Allgemein)
        Me.TabControl4.Controls.Add(Me.Devices)
        resources.ApplyResources(Me.TabControl4, "TabControl4")
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.Allgemein.Controls.Add(Me.GroupBox25)
        Me.Allgemein.Controls.Add(Me.GroupBox27)
        Me.Allgemein.Controls.Add(Me.GroupBox26)
        resources.ApplyResources(Me.Allgemein, "Allgemein")
        Me.Allgemein.Name = "Allgemein"
        Me.Allgemein.UseVisualStyleBackColor = True
        Me.GroupBox25.Controls.Add(Me.Label185)
        Me.GroupBox25.Controls.Add(Me.Label184)
        Me.GroupBox25.Controls.Add(Me.Label181)
        Me.GroupBox25.Controls.Add(Me.Label180)
        Me.GroupBox25.Controls.Add(Me.Label178)
        Me.GroupBox25.Controls.Add(Me.TextBox66)
        Me.GroupBox25.Controls.Add(Me.TextBox65)
        Me.GroupBox25.Controls.Add(Me.TextBox63)
        Me.GroupBox25.Controls.Add(Me.MySQL_DB_Create)
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabStop = False
        resources.ApplyResources(Me.TextBox66, "TextBox66")
        Me.TextBox66.Name = "TextBox66"
        resources.ApplyResources(Me.TextBox65, "TextBox65")
        Me.TextBox65.Name = "TextBox65"
        resources.ApplyResources(Me.TextBox63, "TextBox63")
        Me.TextBox63.Name = "TextBox63"
        Me.GroupBox27.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox27.Controls.Add(Me.Label183)
        Me.GroupBox27.Controls.Add(Me.MySQL_Machine_Add)
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.TabStop = False
        resources.ApplyResources(Me.MaskedTextBox1, "MaskedTextBox1")
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.GroupBox26.Controls.Add(Me.Label179)
        Me.GroupBox26.Controls.Add(Me.Label182)
        Me.GroupBox26.Controls.Add(Me.TextBox67)
        Me.GroupBox26.Controls.Add(Me.TextBox64)
        Me.GroupBox26.Controls.Add(Me.MySQL_User_Add)
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.TabStop = False
        resources.ApplyResources(Me.TextBox67, "TextBox67")
        Me.TextBox67.Name = "TextBox67"
        resources.ApplyResources(Me.TextBox64, "TextBox64")
        Me.TextBox64.Name = "TextBox64"
        Me.Devices.Controls.Add(Me.DB_WOL)
        Me.Devices.Controls.Add(Me.DB_edit_wnos)
        Me.Devices.Controls.Add(Me.DB_Show_ini)
        Me.Devices.Controls.Add(Me.TextBox69)
        Me.Devices.Controls.Add(Me.DB_Delete)
        Me.Devices.Controls.Add(Me.DB_Refresh)
        Me.Devices.Controls.Add(Me.Label186)
        Me.Devices.Controls.Add(Me.ListView3)
        resources.ApplyResources(Me.Devices, "Devices")
        Me.Devices.Name = "Devices"
        Me.Devices.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.DB_WOL, "DB_WOL")
        Me.DB_WOL.Name = "DB_WOL"
        Me.DB_WOL.UseVisualStyleBackColor = True
        Me.TextBox69.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TextBox69, "TextBox69")
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.TabStop = False
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.Name = "Label186"
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16})
        Me.ListView3.FullRowSelect = True
        resources.ApplyResources(Me.ListView3, "ListView3")
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        resources.ApplyResources(Me.ColumnHeader16, "ColumnHeader16")
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        resources.ApplyResources(Me.ColumnHeader2, "ColumnHeader2")
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        resources.ApplyResources(Me.FolderBrowserDialog1, "FolderBrowserDialog1")
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        resources.ApplyResources(Me.ColumnHeader3, "ColumnHeader3")
        resources.ApplyResources(Me.ColumnHeader4, "ColumnHeader4")
        resources.ApplyResources(Me.ColumnHeader5, "ColumnHeader5")
        resources.ApplyResources(Me.ColumnHeader6, "ColumnHeader6")
        resources.ApplyResources(Me.ColumnHeader7, "ColumnHeader7")
        resources.ApplyResources(Me.ColumnHeader8, "ColumnHeader8")
        resources.ApplyResources(Me.ColumnHeader9, "ColumnHeader9")
        resources.ApplyResources(Me.ColumnHeader10, "ColumnHeader10")
        Me.OpenFileDialog1.DefaultExt = "ini"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        Me.OpenFileDialog1.InitialDirectory = "c:\"
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.ColorDialog2.AnyColor = True
        Me.ColorDialog2.FullOpen = True
        Me.ColorDialog2.SolidColorOnly = True
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WTOS"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        DirectCast(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.RDP.ResumeLayout(False)
        Me.RDP.PerformLayout()
        Me.ICA.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GeneralSession.ResumeLayout(False)
        Me.GeneralSession.PerformLayout()
        DirectCast(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Wireless.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.Printing.ResumeLayout(False)
        Me.Printing.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.Local.ResumeLayout(False)
        Me.Local.PerformLayout()
        Me.LPD.ResumeLayout(False)
        Me.LPD.PerformLayout()
        Me.SMB.ResumeLayout(False)
        Me.SMB.PerformLayout()
        Me.Options.ResumeLayout(False)
        Me.Options.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.Network.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        DirectCast(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        DirectCast(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Time.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Display.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        DirectCast(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputDevices.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        DirectCast(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.General3.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        DirectCast(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        DirectCast(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.General2.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        DirectCast(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.General.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TCX.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.Services.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.Troubleshooting.ResumeLayout(False)
        Me.Troubleshooting.PerformLayout()
        Me.DDClite.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.Allgemein.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.Devices.ResumeLayout(False)
        Me.Devices.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
