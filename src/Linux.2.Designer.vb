Partial Class Linux
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux))
        Me.GroupBox9.Controls.Add(Me.Label666)
        Me.GroupBox9.Controls.Add(Me.CheckBox218)
        Me.GroupBox9.Controls.Add(Me.TextBox207)
        Me.GroupBox9.Controls.Add(Me.Label667)
        Me.GroupBox9.Controls.Add(Me.Label670)
        Me.GroupBox9.Controls.Add(Me.Label671)
        Me.GroupBox9.Controls.Add(Me.TextBox290)
        Me.GroupBox9.Controls.Add(Me.TextBox295)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox9, resources.GetString("GroupBox9.ToolTip"))
        resources.ApplyResources(Me.Label666, "Label666")
        Me.Label666.Name = "Label666"
        Me.ToolTip1.SetToolTip(Me.Label666, resources.GetString("Label666.ToolTip"))
        resources.ApplyResources(Me.CheckBox218, "CheckBox218")
        Me.CheckBox218.Name = "CheckBox218"
        Me.ToolTip1.SetToolTip(Me.CheckBox218, resources.GetString("CheckBox218.ToolTip"))
        Me.CheckBox218.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox207, "TextBox207")
        Me.TextBox207.Name = "TextBox207"
        Me.ToolTip1.SetToolTip(Me.TextBox207, resources.GetString("TextBox207.ToolTip"))
        resources.ApplyResources(Me.Label667, "Label667")
        Me.Label667.Name = "Label667"
        Me.ToolTip1.SetToolTip(Me.Label667, resources.GetString("Label667.ToolTip"))
        resources.ApplyResources(Me.Label670, "Label670")
        Me.Label670.Name = "Label670"
        Me.ToolTip1.SetToolTip(Me.Label670, resources.GetString("Label670.ToolTip"))
        resources.ApplyResources(Me.Label671, "Label671")
        Me.Label671.Name = "Label671"
        Me.ToolTip1.SetToolTip(Me.Label671, resources.GetString("Label671.ToolTip"))
        resources.ApplyResources(Me.TextBox290, "TextBox290")
        Me.TextBox290.Name = "TextBox290"
        Me.ToolTip1.SetToolTip(Me.TextBox290, resources.GetString("TextBox290.ToolTip"))
        resources.ApplyResources(Me.TextBox295, "TextBox295")
        Me.TextBox295.Name = "TextBox295"
        Me.ToolTip1.SetToolTip(Me.TextBox295, resources.GetString("TextBox295.ToolTip"))
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.Label669)
        Me.GroupBox10.Controls.Add(Me.CheckBox219)
        Me.GroupBox10.Controls.Add(Me.TextBox285)
        Me.GroupBox10.Controls.Add(Me.Label668)
        Me.GroupBox10.Controls.Add(Me.TextBox300)
        Me.GroupBox10.Controls.Add(Me.Label672)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox10, resources.GetString("GroupBox10.ToolTip"))
        resources.ApplyResources(Me.Label669, "Label669")
        Me.Label669.Name = "Label669"
        Me.ToolTip1.SetToolTip(Me.Label669, resources.GetString("Label669.ToolTip"))
        resources.ApplyResources(Me.CheckBox219, "CheckBox219")
        Me.CheckBox219.Name = "CheckBox219"
        Me.ToolTip1.SetToolTip(Me.CheckBox219, resources.GetString("CheckBox219.ToolTip"))
        Me.CheckBox219.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox285, "TextBox285")
        Me.TextBox285.Name = "TextBox285"
        Me.ToolTip1.SetToolTip(Me.TextBox285, resources.GetString("TextBox285.ToolTip"))
        resources.ApplyResources(Me.Label668, "Label668")
        Me.Label668.Name = "Label668"
        Me.ToolTip1.SetToolTip(Me.Label668, resources.GetString("Label668.ToolTip"))
        resources.ApplyResources(Me.TextBox300, "TextBox300")
        Me.TextBox300.Name = "TextBox300"
        Me.ToolTip1.SetToolTip(Me.TextBox300, resources.GetString("TextBox300.ToolTip"))
        resources.ApplyResources(Me.Label672, "Label672")
        Me.Label672.Name = "Label672"
        Me.ToolTip1.SetToolTip(Me.Label672, resources.GetString("Label672.ToolTip"))
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Controls.Add(Me.GroupBox12)
        Me.TabPage6.Name = "TabPage6"
        Me.ToolTip1.SetToolTip(Me.TabPage6, resources.GetString("TabPage6.ToolTip"))
        Me.TabPage6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Controls.Add(Me.Label126)
        Me.GroupBox12.Controls.Add(Me.Label127)
        Me.GroupBox12.Controls.Add(Me.Label128)
        Me.GroupBox12.Controls.Add(Me.CheckBox6)
        Me.GroupBox12.Controls.Add(Me.CheckBox10)
        Me.GroupBox12.Controls.Add(Me.Label129)
        Me.GroupBox12.Controls.Add(Me.TextBox36)
        Me.GroupBox12.Controls.Add(Me.CheckBox16)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox12, resources.GetString("GroupBox12.ToolTip"))
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Name = "Label126"
        Me.ToolTip1.SetToolTip(Me.Label126, resources.GetString("Label126.ToolTip"))
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.Name = "Label127"
        Me.ToolTip1.SetToolTip(Me.Label127, resources.GetString("Label127.ToolTip"))
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.Name = "Label128"
        Me.ToolTip1.SetToolTip(Me.Label128, resources.GetString("Label128.ToolTip"))
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Name = "CheckBox6"
        Me.ToolTip1.SetToolTip(Me.CheckBox6, resources.GetString("CheckBox6.ToolTip"))
        Me.CheckBox6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.Name = "CheckBox10"
        Me.ToolTip1.SetToolTip(Me.CheckBox10, resources.GetString("CheckBox10.ToolTip"))
        Me.CheckBox10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.Name = "Label129"
        Me.ToolTip1.SetToolTip(Me.Label129, resources.GetString("Label129.ToolTip"))
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        Me.TextBox36.Name = "TextBox36"
        Me.ToolTip1.SetToolTip(Me.TextBox36, resources.GetString("TextBox36.ToolTip"))
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.Name = "CheckBox16"
        Me.ToolTip1.SetToolTip(Me.CheckBox16, resources.GetString("CheckBox16.ToolTip"))
        Me.CheckBox16.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Printing, "Printing")
        Me.Printing.Controls.Add(Me.TabControl2)
        Me.Printing.Name = "Printing"
        Me.ToolTip1.SetToolTip(Me.Printing, resources.GetString("Printing.ToolTip"))
        Me.Printing.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Controls.Add(Me.Local)
        Me.TabControl2.Controls.Add(Me.LPD)
        Me.TabControl2.Controls.Add(Me.Winprint)
        Me.TabControl2.Controls.Add(Me.JetDirect)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl2, resources.GetString("TabControl2.ToolTip"))
        resources.ApplyResources(Me.Local, "Local")
        Me.Local.Controls.Add(Me.CheckBox136)
        Me.Local.Controls.Add(Me.Label363)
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
        Me.Local.Name = "Local"
        Me.ToolTip1.SetToolTip(Me.Local, resources.GetString("Local.ToolTip"))
        Me.Local.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox136, "CheckBox136")
        Me.CheckBox136.Name = "CheckBox136"
        Me.ToolTip1.SetToolTip(Me.CheckBox136, resources.GetString("CheckBox136.ToolTip"))
        Me.CheckBox136.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label363, "Label363")
        Me.Label363.Name = "Label363"
        Me.ToolTip1.SetToolTip(Me.Label363, resources.GetString("Label363.ToolTip"))
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.Name = "CheckBox29"
        Me.ToolTip1.SetToolTip(Me.CheckBox29, resources.GetString("CheckBox29.ToolTip"))
        Me.CheckBox29.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.TextBox31.Name = "TextBox31"
        Me.ToolTip1.SetToolTip(Me.TextBox31, resources.GetString("TextBox31.ToolTip"))
        resources.ApplyResources(Me.TextBox32, "TextBox32")
        Me.TextBox32.Name = "TextBox32"
        Me.ToolTip1.SetToolTip(Me.TextBox32, resources.GetString("TextBox32.ToolTip"))
        resources.ApplyResources(Me.ComboBox30, "ComboBox30")
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {resources.GetString("ComboBox30.Items"), resources.GetString("ComboBox30.Items1"), resources.GetString("ComboBox30.Items2"), resources.GetString("ComboBox30.Items3")})
        Me.ComboBox30.Name = "ComboBox30"
        Me.ToolTip1.SetToolTip(Me.ComboBox30, resources.GetString("ComboBox30.ToolTip"))
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.Name = "CheckBox28"
        Me.ToolTip1.SetToolTip(Me.CheckBox28, resources.GetString("CheckBox28.ToolTip"))
        Me.CheckBox28.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.Name = "Label82"
        Me.ToolTip1.SetToolTip(Me.Label82, resources.GetString("Label82.ToolTip"))
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.Name = "Label83"
        Me.ToolTip1.SetToolTip(Me.Label83, resources.GetString("Label83.ToolTip"))
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.Name = "Label84"
        Me.ToolTip1.SetToolTip(Me.Label84, resources.GetString("Label84.ToolTip"))
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.Name = "Label85"
        Me.ToolTip1.SetToolTip(Me.Label85, resources.GetString("Label85.ToolTip"))
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.Name = "Label86"
        Me.ToolTip1.SetToolTip(Me.Label86, resources.GetString("Label86.ToolTip"))
        resources.ApplyResources(Me.LPD, "LPD")
        Me.LPD.Controls.Add(Me.TextBox23)
        Me.LPD.Controls.Add(Me.Label125)
        Me.LPD.Controls.Add(Me.CheckBox37)
        Me.LPD.Controls.Add(Me.TextBox29)
        Me.LPD.Controls.Add(Me.TextBox28)
        Me.LPD.Controls.Add(Me.TextBox27)
        Me.LPD.Controls.Add(Me.CheckBox27)
        Me.LPD.Controls.Add(Me.Label81)
        Me.LPD.Controls.Add(Me.Label80)
        Me.LPD.Controls.Add(Me.Label79)
        Me.LPD.Controls.Add(Me.Label78)
        Me.LPD.Controls.Add(Me.Label77)
        Me.LPD.Name = "LPD"
        Me.ToolTip1.SetToolTip(Me.LPD, resources.GetString("LPD.ToolTip"))
        Me.LPD.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        Me.ToolTip1.SetToolTip(Me.TextBox23, resources.GetString("TextBox23.ToolTip"))
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.Name = "Label125"
        Me.ToolTip1.SetToolTip(Me.Label125, resources.GetString("Label125.ToolTip"))
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.Name = "CheckBox37"
        Me.ToolTip1.SetToolTip(Me.CheckBox37, resources.GetString("CheckBox37.ToolTip"))
        Me.CheckBox37.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.TextBox29.Name = "TextBox29"
        Me.ToolTip1.SetToolTip(Me.TextBox29, resources.GetString("TextBox29.ToolTip"))
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.TextBox28.Name = "TextBox28"
        Me.ToolTip1.SetToolTip(Me.TextBox28, resources.GetString("TextBox28.ToolTip"))
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox27.Name = "TextBox27"
        Me.ToolTip1.SetToolTip(Me.TextBox27, resources.GetString("TextBox27.ToolTip"))
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.Name = "CheckBox27"
        Me.ToolTip1.SetToolTip(Me.CheckBox27, resources.GetString("CheckBox27.ToolTip"))
        Me.CheckBox27.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.Name = "Label81"
        Me.ToolTip1.SetToolTip(Me.Label81, resources.GetString("Label81.ToolTip"))
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.Name = "Label80"
        Me.ToolTip1.SetToolTip(Me.Label80, resources.GetString("Label80.ToolTip"))
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Name = "Label79"
        Me.ToolTip1.SetToolTip(Me.Label79, resources.GetString("Label79.ToolTip"))
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Name = "Label78"
        Me.ToolTip1.SetToolTip(Me.Label78, resources.GetString("Label78.ToolTip"))
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        Me.ToolTip1.SetToolTip(Me.Label77, resources.GetString("Label77.ToolTip"))
        resources.ApplyResources(Me.Winprint, "Winprint")
        Me.Winprint.Controls.Add(Me.TextBox175)
        Me.Winprint.Controls.Add(Me.TextBox176)
        Me.Winprint.Controls.Add(Me.TextBox177)
        Me.Winprint.Controls.Add(Me.Label377)
        Me.Winprint.Controls.Add(Me.Label378)
        Me.Winprint.Controls.Add(Me.Label379)
        Me.Winprint.Controls.Add(Me.TextBox181)
        Me.Winprint.Controls.Add(Me.TextBox178)
        Me.Winprint.Controls.Add(Me.Label384)
        Me.Winprint.Controls.Add(Me.Label380)
        Me.Winprint.Controls.Add(Me.TextBox182)
        Me.Winprint.Controls.Add(Me.TextBox180)
        Me.Winprint.Controls.Add(Me.CheckBox142)
        Me.Winprint.Controls.Add(Me.Label386)
        Me.Winprint.Controls.Add(Me.Label385)
        Me.Winprint.Controls.Add(Me.Label383)
        Me.Winprint.Name = "Winprint"
        Me.ToolTip1.SetToolTip(Me.Winprint, resources.GetString("Winprint.ToolTip"))
        Me.Winprint.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox175, "TextBox175")
        Me.TextBox175.Name = "TextBox175"
        Me.ToolTip1.SetToolTip(Me.TextBox175, resources.GetString("TextBox175.ToolTip"))
        resources.ApplyResources(Me.TextBox176, "TextBox176")
        Me.TextBox176.Name = "TextBox176"
        Me.ToolTip1.SetToolTip(Me.TextBox176, resources.GetString("TextBox176.ToolTip"))
        resources.ApplyResources(Me.TextBox177, "TextBox177")
        Me.TextBox177.Name = "TextBox177"
        Me.ToolTip1.SetToolTip(Me.TextBox177, resources.GetString("TextBox177.ToolTip"))
        resources.ApplyResources(Me.Label377, "Label377")
        Me.Label377.Name = "Label377"
        Me.ToolTip1.SetToolTip(Me.Label377, resources.GetString("Label377.ToolTip"))
        resources.ApplyResources(Me.Label378, "Label378")
        Me.Label378.Name = "Label378"
        Me.ToolTip1.SetToolTip(Me.Label378, resources.GetString("Label378.ToolTip"))
        resources.ApplyResources(Me.Label379, "Label379")
        Me.Label379.Name = "Label379"
        Me.ToolTip1.SetToolTip(Me.Label379, resources.GetString("Label379.ToolTip"))
        resources.ApplyResources(Me.TextBox181, "TextBox181")
        Me.TextBox181.Name = "TextBox181"
        Me.ToolTip1.SetToolTip(Me.TextBox181, resources.GetString("TextBox181.ToolTip"))
        resources.ApplyResources(Me.TextBox178, "TextBox178")
        Me.TextBox178.Name = "TextBox178"
        Me.ToolTip1.SetToolTip(Me.TextBox178, resources.GetString("TextBox178.ToolTip"))
        resources.ApplyResources(Me.Label384, "Label384")
        Me.Label384.Name = "Label384"
        Me.ToolTip1.SetToolTip(Me.Label384, resources.GetString("Label384.ToolTip"))
        resources.ApplyResources(Me.Label380, "Label380")
        Me.Label380.Name = "Label380"
        Me.ToolTip1.SetToolTip(Me.Label380, resources.GetString("Label380.ToolTip"))
        resources.ApplyResources(Me.TextBox182, "TextBox182")
        Me.TextBox182.Name = "TextBox182"
        Me.ToolTip1.SetToolTip(Me.TextBox182, resources.GetString("TextBox182.ToolTip"))
        resources.ApplyResources(Me.TextBox180, "TextBox180")
        Me.TextBox180.Name = "TextBox180"
        Me.ToolTip1.SetToolTip(Me.TextBox180, resources.GetString("TextBox180.ToolTip"))
        resources.ApplyResources(Me.CheckBox142, "CheckBox142")
        Me.CheckBox142.Name = "CheckBox142"
        Me.ToolTip1.SetToolTip(Me.CheckBox142, resources.GetString("CheckBox142.ToolTip"))
        Me.CheckBox142.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label386, "Label386")
        Me.Label386.Name = "Label386"
        Me.ToolTip1.SetToolTip(Me.Label386, resources.GetString("Label386.ToolTip"))
        resources.ApplyResources(Me.Label385, "Label385")
        Me.Label385.Name = "Label385"
        Me.ToolTip1.SetToolTip(Me.Label385, resources.GetString("Label385.ToolTip"))
        resources.ApplyResources(Me.Label383, "Label383")
        Me.Label383.Name = "Label383"
        Me.ToolTip1.SetToolTip(Me.Label383, resources.GetString("Label383.ToolTip"))
        resources.ApplyResources(Me.JetDirect, "JetDirect")
        Me.JetDirect.Controls.Add(Me.TextBox204)
        Me.JetDirect.Controls.Add(Me.CheckBox22)
        Me.JetDirect.Controls.Add(Me.TextBox202)
        Me.JetDirect.Controls.Add(Me.TextBox203)
        Me.JetDirect.Controls.Add(Me.CheckBox91)
        Me.JetDirect.Controls.Add(Me.Label62)
        Me.JetDirect.Controls.Add(Me.Label440)
        Me.JetDirect.Controls.Add(Me.Label441)
        Me.JetDirect.Controls.Add(Me.Label442)
        Me.JetDirect.Controls.Add(Me.Label443)
        Me.JetDirect.Name = "JetDirect"
        Me.ToolTip1.SetToolTip(Me.JetDirect, resources.GetString("JetDirect.ToolTip"))
        Me.JetDirect.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox204, "TextBox204")
        Me.TextBox204.Name = "TextBox204"
        Me.ToolTip1.SetToolTip(Me.TextBox204, resources.GetString("TextBox204.ToolTip"))
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.Name = "CheckBox22"
        Me.ToolTip1.SetToolTip(Me.CheckBox22, resources.GetString("CheckBox22.ToolTip"))
        Me.CheckBox22.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox202, "TextBox202")
        Me.TextBox202.Name = "TextBox202"
        Me.ToolTip1.SetToolTip(Me.TextBox202, resources.GetString("TextBox202.ToolTip"))
        resources.ApplyResources(Me.TextBox203, "TextBox203")
        Me.TextBox203.Name = "TextBox203"
        Me.ToolTip1.SetToolTip(Me.TextBox203, resources.GetString("TextBox203.ToolTip"))
        resources.ApplyResources(Me.CheckBox91, "CheckBox91")
        Me.CheckBox91.Name = "CheckBox91"
        Me.ToolTip1.SetToolTip(Me.CheckBox91, resources.GetString("CheckBox91.ToolTip"))
        Me.CheckBox91.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        Me.ToolTip1.SetToolTip(Me.Label62, resources.GetString("Label62.ToolTip"))
        resources.ApplyResources(Me.Label440, "Label440")
        Me.Label440.Name = "Label440"
        Me.ToolTip1.SetToolTip(Me.Label440, resources.GetString("Label440.ToolTip"))
        resources.ApplyResources(Me.Label441, "Label441")
        Me.Label441.Name = "Label441"
        Me.ToolTip1.SetToolTip(Me.Label441, resources.GetString("Label441.ToolTip"))
        resources.ApplyResources(Me.Label442, "Label442")
        Me.Label442.Name = "Label442"
        Me.ToolTip1.SetToolTip(Me.Label442, resources.GetString("Label442.ToolTip"))
        resources.ApplyResources(Me.Label443, "Label443")
        Me.Label443.Name = "Label443"
        Me.ToolTip1.SetToolTip(Me.Label443, resources.GetString("Label443.ToolTip"))
        resources.ApplyResources(Me.Wireless, "Wireless")
        Me.Wireless.Controls.Add(Me.TextBox46)
        Me.Wireless.Controls.Add(Me.TextBox45)
        Me.Wireless.Controls.Add(Me.TextBox44)
        Me.Wireless.Controls.Add(Me.TextBox43)
        Me.Wireless.Controls.Add(Me.TextBox42)
        Me.Wireless.Controls.Add(Me.TextBox41)
        Me.Wireless.Controls.Add(Me.Label144)
        Me.Wireless.Controls.Add(Me.Label143)
        Me.Wireless.Controls.Add(Me.Label142)
        Me.Wireless.Controls.Add(Me.Label141)
        Me.Wireless.Controls.Add(Me.Label140)
        Me.Wireless.Controls.Add(Me.Label139)
        Me.Wireless.Controls.Add(Me.ComboBox84)
        Me.Wireless.Controls.Add(Me.Label138)
        Me.Wireless.Controls.Add(Me.TextBox40)
        Me.Wireless.Controls.Add(Me.Label137)
        Me.Wireless.Controls.Add(Me.ComboBox83)
        Me.Wireless.Controls.Add(Me.Label136)
        Me.Wireless.Controls.Add(Me.ComboBox82)
        Me.Wireless.Controls.Add(Me.Label135)
        Me.Wireless.Controls.Add(Me.ComboBox81)
        Me.Wireless.Controls.Add(Me.ComboBox80)
        Me.Wireless.Controls.Add(Me.Label134)
        Me.Wireless.Controls.Add(Me.Label131)
        Me.Wireless.Controls.Add(Me.ComboBox79)
        Me.Wireless.Controls.Add(Me.ComboBox7)
        Me.Wireless.Controls.Add(Me.ComboBox6)
        Me.Wireless.Controls.Add(Me.ComboBox5)
        Me.Wireless.Controls.Add(Me.TextBox19)
        Me.Wireless.Controls.Add(Me.TextBox18)
        Me.Wireless.Controls.Add(Me.TextBox17)
        Me.Wireless.Controls.Add(Me.TextBox16)
        Me.Wireless.Controls.Add(Me.TextBox14)
        Me.Wireless.Controls.Add(Me.Label26)
        Me.Wireless.Controls.Add(Me.Label25)
        Me.Wireless.Controls.Add(Me.Label24)
        Me.Wireless.Controls.Add(Me.Label23)
        Me.Wireless.Controls.Add(Me.Label22)
        Me.Wireless.Controls.Add(Me.Label21)
        Me.Wireless.Controls.Add(Me.Label20)
        Me.Wireless.Controls.Add(Me.Label19)
        Me.Wireless.Controls.Add(Me.Label18)
        Me.Wireless.Name = "Wireless"
        Me.ToolTip1.SetToolTip(Me.Wireless, resources.GetString("Wireless.ToolTip"))
        Me.Wireless.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox46, "TextBox46")
        Me.TextBox46.Name = "TextBox46"
        Me.ToolTip1.SetToolTip(Me.TextBox46, resources.GetString("TextBox46.ToolTip"))
        resources.ApplyResources(Me.TextBox45, "TextBox45")
        Me.TextBox45.Name = "TextBox45"
        Me.ToolTip1.SetToolTip(Me.TextBox45, resources.GetString("TextBox45.ToolTip"))
        resources.ApplyResources(Me.TextBox44, "TextBox44")
        Me.TextBox44.Name = "TextBox44"
        Me.ToolTip1.SetToolTip(Me.TextBox44, resources.GetString("TextBox44.ToolTip"))
        resources.ApplyResources(Me.TextBox43, "TextBox43")
        Me.TextBox43.Name = "TextBox43"
        Me.ToolTip1.SetToolTip(Me.TextBox43, resources.GetString("TextBox43.ToolTip"))
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        Me.TextBox42.Name = "TextBox42"
        Me.ToolTip1.SetToolTip(Me.TextBox42, resources.GetString("TextBox42.ToolTip"))
        resources.ApplyResources(Me.TextBox41, "TextBox41")
        Me.TextBox41.Name = "TextBox41"
        Me.ToolTip1.SetToolTip(Me.TextBox41, resources.GetString("TextBox41.ToolTip"))
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.Name = "Label144"
        Me.ToolTip1.SetToolTip(Me.Label144, resources.GetString("Label144.ToolTip"))
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.Name = "Label143"
        Me.ToolTip1.SetToolTip(Me.Label143, resources.GetString("Label143.ToolTip"))
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.Name = "Label142"
        Me.ToolTip1.SetToolTip(Me.Label142, resources.GetString("Label142.ToolTip"))
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.Name = "Label141"
        Me.ToolTip1.SetToolTip(Me.Label141, resources.GetString("Label141.ToolTip"))
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.Name = "Label140"
        Me.ToolTip1.SetToolTip(Me.Label140, resources.GetString("Label140.ToolTip"))
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.Name = "Label139"
        Me.ToolTip1.SetToolTip(Me.Label139, resources.GetString("Label139.ToolTip"))
        resources.ApplyResources(Me.ComboBox84, "ComboBox84")
        Me.ComboBox84.FormattingEnabled = True
        Me.ComboBox84.Items.AddRange(New Object() {resources.GetString("ComboBox84.Items"), resources.GetString("ComboBox84.Items1"), resources.GetString("ComboBox84.Items2"), resources.GetString("ComboBox84.Items3"), resources.GetString("ComboBox84.Items4")})
        Me.ComboBox84.Name = "ComboBox84"
        Me.ToolTip1.SetToolTip(Me.ComboBox84, resources.GetString("ComboBox84.ToolTip"))
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.Name = "Label138"
        Me.ToolTip1.SetToolTip(Me.Label138, resources.GetString("Label138.ToolTip"))
        resources.ApplyResources(Me.TextBox40, "TextBox40")
        Me.TextBox40.Name = "TextBox40"
        Me.ToolTip1.SetToolTip(Me.TextBox40, resources.GetString("TextBox40.ToolTip"))
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.Name = "Label137"
        Me.ToolTip1.SetToolTip(Me.Label137, resources.GetString("Label137.ToolTip"))
        resources.ApplyResources(Me.ComboBox83, "ComboBox83")
        Me.ComboBox83.FormattingEnabled = True
        Me.ComboBox83.Items.AddRange(New Object() {resources.GetString("ComboBox83.Items"), resources.GetString("ComboBox83.Items1")})
        Me.ComboBox83.Name = "ComboBox83"
        Me.ToolTip1.SetToolTip(Me.ComboBox83, resources.GetString("ComboBox83.ToolTip"))
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.Name = "Label136"
        Me.ToolTip1.SetToolTip(Me.Label136, resources.GetString("Label136.ToolTip"))
        resources.ApplyResources(Me.ComboBox82, "ComboBox82")
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Items.AddRange(New Object() {resources.GetString("ComboBox82.Items"), resources.GetString("ComboBox82.Items1")})
        Me.ComboBox82.Name = "ComboBox82"
        Me.ToolTip1.SetToolTip(Me.ComboBox82, resources.GetString("ComboBox82.ToolTip"))
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.Name = "Label135"
        Me.ToolTip1.SetToolTip(Me.Label135, resources.GetString("Label135.ToolTip"))
        resources.ApplyResources(Me.ComboBox81, "ComboBox81")
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Items.AddRange(New Object() {resources.GetString("ComboBox81.Items"), resources.GetString("ComboBox81.Items1"), resources.GetString("ComboBox81.Items2"), resources.GetString("ComboBox81.Items3"), resources.GetString("ComboBox81.Items4"), resources.GetString("ComboBox81.Items5"), resources.GetString("ComboBox81.Items6")})
        Me.ComboBox81.Name = "ComboBox81"
        Me.ToolTip1.SetToolTip(Me.ComboBox81, resources.GetString("ComboBox81.ToolTip"))
        resources.ApplyResources(Me.ComboBox80, "ComboBox80")
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {resources.GetString("ComboBox80.Items"), resources.GetString("ComboBox80.Items1")})
        Me.ComboBox80.Name = "ComboBox80"
        Me.ToolTip1.SetToolTip(Me.ComboBox80, resources.GetString("ComboBox80.ToolTip"))
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.Name = "Label134"
        Me.ToolTip1.SetToolTip(Me.Label134, resources.GetString("Label134.ToolTip"))
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.Name = "Label131"
        Me.ToolTip1.SetToolTip(Me.Label131, resources.GetString("Label131.ToolTip"))
        resources.ApplyResources(Me.ComboBox79, "ComboBox79")
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {resources.GetString("ComboBox79.Items"), resources.GetString("ComboBox79.Items1"), resources.GetString("ComboBox79.Items2")})
        Me.ComboBox79.Name = "ComboBox79"
        Me.ToolTip1.SetToolTip(Me.ComboBox79, resources.GetString("ComboBox79.ToolTip"))
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {resources.GetString("ComboBox7.Items"), resources.GetString("ComboBox7.Items1")})
        Me.ComboBox7.Name = "ComboBox7"
        Me.ToolTip1.SetToolTip(Me.ComboBox7, resources.GetString("ComboBox7.ToolTip"))
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1"), resources.GetString("ComboBox6.Items2"), resources.GetString("ComboBox6.Items3")})
        Me.ComboBox6.Name = "ComboBox6"
        Me.ToolTip1.SetToolTip(Me.ComboBox6, resources.GetString("ComboBox6.ToolTip"))
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2"), resources.GetString("ComboBox5.Items3"), resources.GetString("ComboBox5.Items4"), resources.GetString("ComboBox5.Items5"), resources.GetString("ComboBox5.Items6"), resources.GetString("ComboBox5.Items7"), resources.GetString("ComboBox5.Items8"), resources.GetString("ComboBox5.Items9"), resources.GetString("ComboBox5.Items10"), resources.GetString("ComboBox5.Items11"), resources.GetString("ComboBox5.Items12"), resources.GetString("ComboBox5.Items13")})
        Me.ComboBox5.Name = "ComboBox5"
        Me.ToolTip1.SetToolTip(Me.ComboBox5, resources.GetString("ComboBox5.ToolTip"))
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        Me.ToolTip1.SetToolTip(Me.TextBox19, resources.GetString("TextBox19.ToolTip"))
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        Me.ToolTip1.SetToolTip(Me.TextBox18, resources.GetString("TextBox18.ToolTip"))
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.TextBox17.Name = "TextBox17"
        Me.ToolTip1.SetToolTip(Me.TextBox17, resources.GetString("TextBox17.ToolTip"))
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        Me.ToolTip1.SetToolTip(Me.TextBox16, resources.GetString("TextBox16.ToolTip"))
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        Me.ToolTip1.SetToolTip(Me.TextBox14, resources.GetString("TextBox14.ToolTip"))
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        Me.ToolTip1.SetToolTip(Me.Label26, resources.GetString("Label26.ToolTip"))
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        Me.ToolTip1.SetToolTip(Me.Label25, resources.GetString("Label25.ToolTip"))
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        Me.ToolTip1.SetToolTip(Me.Label24, resources.GetString("Label24.ToolTip"))
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        Me.ToolTip1.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip"))
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        Me.ToolTip1.SetToolTip(Me.Label22, resources.GetString("Label22.ToolTip"))
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        Me.ToolTip1.SetToolTip(Me.Label21, resources.GetString("Label21.ToolTip"))
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        Me.ToolTip1.SetToolTip(Me.Label20, resources.GetString("Label20.ToolTip"))
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        Me.ToolTip1.SetToolTip(Me.Label19, resources.GetString("Label19.ToolTip"))
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        Me.ToolTip1.SetToolTip(Me.Label18, resources.GetString("Label18.ToolTip"))
        resources.ApplyResources(Me.ICA, "ICA")
        Me.ICA.Controls.Add(Me.TabControl3)
        Me.ICA.Name = "ICA"
        Me.ToolTip1.SetToolTip(Me.ICA, resources.GetString("ICA.ToolTip"))
        Me.ICA.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Controls.Add(Me.TabPage1)
        Me.TabControl3.Controls.Add(Me.TabPage2)
        Me.TabControl3.Controls.Add(Me.TabPage3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl3, resources.GetString("TabControl3.ToolTip"))
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.CheckBox223)
        Me.TabPage1.Controls.Add(Me.Label679)
        Me.TabPage1.Controls.Add(Me.ComboBox19)
        Me.TabPage1.Controls.Add(Me.ComboBox20)
        Me.TabPage1.Controls.Add(Me.TextBox21)
        Me.TabPage1.Controls.Add(Me.ComboBox21)
        Me.TabPage1.Controls.Add(Me.ComboBox22)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.ComboBox23)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.CheckBox3)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Controls.Add(Me.ComboBox3)
        Me.TabPage1.Controls.Add(Me.Label682)
        Me.TabPage1.Controls.Add(Me.TextBox317)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.Label681)
        Me.TabPage1.Controls.Add(Me.Label680)
        Me.TabPage1.Controls.Add(Me.ComboBox4)
        Me.TabPage1.Controls.Add(Me.Label361)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Me.ComboBox8)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.CheckBox11)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Name = "TabPage1"
        Me.ToolTip1.SetToolTip(Me.TabPage1, resources.GetString("TabPage1.ToolTip"))
        Me.TabPage1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox223, "CheckBox223")
        Me.CheckBox223.Name = "CheckBox223"
        Me.ToolTip1.SetToolTip(Me.CheckBox223, resources.GetString("CheckBox223.ToolTip"))
        Me.CheckBox223.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label679, "Label679")
        Me.Label679.Name = "Label679"
        Me.ToolTip1.SetToolTip(Me.Label679, resources.GetString("Label679.ToolTip"))
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {resources.GetString("ComboBox19.Items"), resources.GetString("ComboBox19.Items1"), resources.GetString("ComboBox19.Items2"), resources.GetString("ComboBox19.Items3"), resources.GetString("ComboBox19.Items4"), resources.GetString("ComboBox19.Items5")})
        Me.ComboBox19.Name = "ComboBox19"
        Me.ToolTip1.SetToolTip(Me.ComboBox19, resources.GetString("ComboBox19.ToolTip"))
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {resources.GetString("ComboBox20.Items"), resources.GetString("ComboBox20.Items1"), resources.GetString("ComboBox20.Items2"), resources.GetString("ComboBox20.Items3")})
        Me.ComboBox20.Name = "ComboBox20"
        Me.ToolTip1.SetToolTip(Me.ComboBox20, resources.GetString("ComboBox20.ToolTip"))
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.TextBox21.Name = "TextBox21"
        Me.ToolTip1.SetToolTip(Me.TextBox21, resources.GetString("TextBox21.ToolTip"))
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {resources.GetString("ComboBox21.Items"), resources.GetString("ComboBox21.Items1")})
        Me.ComboBox21.Name = "ComboBox21"
        Me.ToolTip1.SetToolTip(Me.ComboBox21, resources.GetString("ComboBox21.ToolTip"))
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {resources.GetString("ComboBox22.Items"), resources.GetString("ComboBox22.Items1"), resources.GetString("ComboBox22.Items2"), resources.GetString("ComboBox22.Items3")})
        Me.ComboBox22.Name = "ComboBox22"
        Me.ToolTip1.SetToolTip(Me.ComboBox22, resources.GetString("ComboBox22.ToolTip"))
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        Me.ToolTip1.SetToolTip(Me.Label45, resources.GetString("Label45.ToolTip"))
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        Me.ToolTip1.SetToolTip(Me.Label46, resources.GetString("Label46.ToolTip"))
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        Me.ToolTip1.SetToolTip(Me.Label47, resources.GetString("Label47.ToolTip"))
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        Me.ToolTip1.SetToolTip(Me.Label48, resources.GetString("Label48.ToolTip"))
        resources.ApplyResources(Me.ComboBox23, "ComboBox23")
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {resources.GetString("ComboBox23.Items"), resources.GetString("ComboBox23.Items1"), resources.GetString("ComboBox23.Items2"), resources.GetString("ComboBox23.Items3"), resources.GetString("ComboBox23.Items4"), resources.GetString("ComboBox23.Items5"), resources.GetString("ComboBox23.Items6"), resources.GetString("ComboBox23.Items7"), resources.GetString("ComboBox23.Items8"), resources.GetString("ComboBox23.Items9"), resources.GetString("ComboBox23.Items10"), resources.GetString("ComboBox23.Items11"), resources.GetString("ComboBox23.Items12"), resources.GetString("ComboBox23.Items13"), resources.GetString("ComboBox23.Items14"), resources.GetString("ComboBox23.Items15"), resources.GetString("ComboBox23.Items16"), resources.GetString("ComboBox23.Items17"), resources.GetString("ComboBox23.Items18"), resources.GetString("ComboBox23.Items19"), resources.GetString("ComboBox23.Items20"), resources.GetString("ComboBox23.Items21"), resources.GetString("ComboBox23.Items22"), resources.GetString("ComboBox23.Items23"), resources.GetString("ComboBox23.Items24"), resources.GetString("ComboBox23.Items25")})
        Me.ComboBox23.Name = "ComboBox23"
        Me.ToolTip1.SetToolTip(Me.ComboBox23, resources.GetString("ComboBox23.ToolTip"))
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        Me.ToolTip1.SetToolTip(Me.Label52, resources.GetString("Label52.ToolTip"))
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        Me.ToolTip1.SetToolTip(Me.Label53, resources.GetString("Label53.ToolTip"))
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Name = "CheckBox3"
        Me.ToolTip1.SetToolTip(Me.CheckBox3, resources.GetString("CheckBox3.ToolTip"))
        Me.CheckBox3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        Me.ToolTip1.SetToolTip(Me.Label43, resources.GetString("Label43.ToolTip"))
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2")})
        Me.ComboBox3.Name = "ComboBox3"
        Me.ToolTip1.SetToolTip(Me.ComboBox3, resources.GetString("ComboBox3.ToolTip"))
        resources.ApplyResources(Me.Label682, "Label682")
        Me.Label682.Name = "Label682"
        Me.ToolTip1.SetToolTip(Me.Label682, resources.GetString("Label682.ToolTip"))
        resources.ApplyResources(Me.TextBox317, "TextBox317")
        Me.TextBox317.Name = "TextBox317"
        Me.ToolTip1.SetToolTip(Me.TextBox317, resources.GetString("TextBox317.ToolTip"))
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        Me.ToolTip1.SetToolTip(Me.TextBox11, resources.GetString("TextBox11.ToolTip"))
        resources.ApplyResources(Me.Label681, "Label681")
        Me.Label681.Name = "Label681"
        Me.ToolTip1.SetToolTip(Me.Label681, resources.GetString("Label681.ToolTip"))
        resources.ApplyResources(Me.Label680, "Label680")
        Me.Label680.Name = "Label680"
        Me.ToolTip1.SetToolTip(Me.Label680, resources.GetString("Label680.ToolTip"))
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2")})
        Me.ComboBox4.Name = "ComboBox4"
        Me.ToolTip1.SetToolTip(Me.ComboBox4, resources.GetString("ComboBox4.ToolTip"))
        resources.ApplyResources(Me.Label361, "Label361")
        Me.Label361.Name = "Label361"
        Me.ToolTip1.SetToolTip(Me.Label361, resources.GetString("Label361.ToolTip"))
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.ToolTip1.SetToolTip(Me.TextBox4, resources.GetString("TextBox4.ToolTip"))
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("TextBox13.AutoCompleteCustomSource")})
        Me.TextBox13.Name = "TextBox13"
        Me.ToolTip1.SetToolTip(Me.TextBox13, resources.GetString("TextBox13.ToolTip"))
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {resources.GetString("ComboBox8.Items"), resources.GetString("ComboBox8.Items1"), resources.GetString("ComboBox8.Items2")})
        Me.ComboBox8.Name = "ComboBox8"
        Me.ToolTip1.SetToolTip(Me.ComboBox8, resources.GetString("ComboBox8.ToolTip"))
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.Name = "CheckBox11"
        Me.ToolTip1.SetToolTip(Me.CheckBox11, resources.GetString("CheckBox11.ToolTip"))
        Me.CheckBox11.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        Me.ToolTip1.SetToolTip(Me.Label33, resources.GetString("Label33.ToolTip"))
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        Me.ToolTip1.SetToolTip(Me.Label32, resources.GetString("Label32.ToolTip"))
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        Me.ToolTip1.SetToolTip(Me.Label31, resources.GetString("Label31.ToolTip"))
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.Edit_Linux_ICA)
        Me.TabPage2.Controls.Add(Me.Remove)
        Me.TabPage2.Controls.Add(Me.Add)
        Me.TabPage2.Controls.Add(Me.ListView1)
        Me.TabPage2.Name = "TabPage2"
        Me.ToolTip1.SetToolTip(Me.TabPage2, resources.GetString("TabPage2.ToolTip"))
        Me.TabPage2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Edit_Linux_ICA, "Edit_Linux_ICA")
        Me.Edit_Linux_ICA.Name = "Edit_Linux_ICA"
        Me.ToolTip1.SetToolTip(Me.Edit_Linux_ICA, resources.GetString("Edit_Linux_ICA.ToolTip"))
        Me.Edit_Linux_ICA.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Remove, "Remove")
        Me.Remove.Name = "Remove"
        Me.ToolTip1.SetToolTip(Me.Remove, resources.GetString("Remove.ToolTip"))
        Me.Remove.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Add, "Add")
        Me.Add.Name = "Add"
        Me.ToolTip1.SetToolTip(Me.Add, resources.GetString("Add.ToolTip"))
        Me.Add.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ListView1, "ListView1")
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ToolTip1.SetToolTip(Me.ListView1, resources.GetString("ListView1.ToolTip"))
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        resources.ApplyResources(Me.ColumnHeader3, "ColumnHeader3")
        resources.ApplyResources(Me.ColumnHeader4, "ColumnHeader4")
        resources.ApplyResources(Me.ColumnHeader5, "ColumnHeader5")
        resources.ApplyResources(Me.ColumnHeader6, "ColumnHeader6")
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.Label103)
        Me.TabPage3.Controls.Add(Me.Label102)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.ComboBox61)
        Me.TabPage3.Controls.Add(Me.ComboBox62)
        Me.TabPage3.Controls.Add(Me.ComboBox63)
        Me.TabPage3.Controls.Add(Me.ComboBox64)
        Me.TabPage3.Controls.Add(Me.ComboBox65)
        Me.TabPage3.Controls.Add(Me.ComboBox66)
        Me.TabPage3.Controls.Add(Me.ComboBox67)
        Me.TabPage3.Controls.Add(Me.ComboBox68)
        Me.TabPage3.Controls.Add(Me.ComboBox69)
        Me.TabPage3.Controls.Add(Me.ComboBox70)
        Me.TabPage3.Controls.Add(Me.CheckBox8)
        Me.TabPage3.Controls.Add(Me.ComboBox60)
        Me.TabPage3.Controls.Add(Me.ComboBox50)
        Me.TabPage3.Controls.Add(Me.ComboBox59)
        Me.TabPage3.Controls.Add(Me.ComboBox49)
        Me.TabPage3.Controls.Add(Me.ComboBox58)
        Me.TabPage3.Controls.Add(Me.ComboBox48)
        Me.TabPage3.Controls.Add(Me.ComboBox57)
        Me.TabPage3.Controls.Add(Me.ComboBox46)
        Me.TabPage3.Controls.Add(Me.ComboBox56)
        Me.TabPage3.Controls.Add(Me.ComboBox25)
        Me.TabPage3.Controls.Add(Me.ComboBox55)
        Me.TabPage3.Controls.Add(Me.ComboBox18)
        Me.TabPage3.Controls.Add(Me.ComboBox54)
        Me.TabPage3.Controls.Add(Me.ComboBox17)
        Me.TabPage3.Controls.Add(Me.ComboBox53)
        Me.TabPage3.Controls.Add(Me.ComboBox16)
        Me.TabPage3.Controls.Add(Me.ComboBox52)
        Me.TabPage3.Controls.Add(Me.ComboBox15)
        Me.TabPage3.Controls.Add(Me.ComboBox51)
        Me.TabPage3.Controls.Add(Me.ComboBox12)
        Me.TabPage3.Name = "TabPage3"
        Me.ToolTip1.SetToolTip(Me.TabPage3, resources.GetString("TabPage3.ToolTip"))
        Me.TabPage3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        Me.ToolTip1.SetToolTip(Me.Label65, resources.GetString("Label65.ToolTip"))
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.Name = "Label103"
        Me.ToolTip1.SetToolTip(Me.Label103, resources.GetString("Label103.ToolTip"))
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.Name = "Label102"
        Me.ToolTip1.SetToolTip(Me.Label102, resources.GetString("Label102.ToolTip"))
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        Me.ToolTip1.SetToolTip(Me.Label73, resources.GetString("Label73.ToolTip"))
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        Me.ToolTip1.SetToolTip(Me.Label67, resources.GetString("Label67.ToolTip"))
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        Me.ToolTip1.SetToolTip(Me.Label66, resources.GetString("Label66.ToolTip"))
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        Me.ToolTip1.SetToolTip(Me.Label64, resources.GetString("Label64.ToolTip"))
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        Me.ToolTip1.SetToolTip(Me.Label63, resources.GetString("Label63.ToolTip"))
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Name = "Label59"
        Me.ToolTip1.SetToolTip(Me.Label59, resources.GetString("Label59.ToolTip"))
    End Sub

End Class
