Partial Class Linuxv7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linuxv7))
        resources.ApplyResources(Me.ColumnHeader3, "ColumnHeader3")
        resources.ApplyResources(Me.ColumnHeader4, "ColumnHeader4")
        resources.ApplyResources(Me.ColumnHeader5, "ColumnHeader5")
        resources.ApplyResources(Me.ColumnHeader6, "ColumnHeader6")
        Me.ICA_Hotkeys.Controls.Add(Me.Label120)
        Me.ICA_Hotkeys.Controls.Add(Me.Label121)
        Me.ICA_Hotkeys.Controls.Add(Me.Label122)
        Me.ICA_Hotkeys.Controls.Add(Me.Label123)
        Me.ICA_Hotkeys.Controls.Add(Me.Label131)
        Me.ICA_Hotkeys.Controls.Add(Me.Label132)
        Me.ICA_Hotkeys.Controls.Add(Me.Label134)
        Me.ICA_Hotkeys.Controls.Add(Me.Label135)
        Me.ICA_Hotkeys.Controls.Add(Me.Label136)
        Me.ICA_Hotkeys.Controls.Add(Me.Label137)
        Me.ICA_Hotkeys.Controls.Add(Me.Label138)
        Me.ICA_Hotkeys.Controls.Add(Me.Label139)
        Me.ICA_Hotkeys.Controls.Add(Me.Label140)
        Me.ICA_Hotkeys.Controls.Add(Me.Label141)
        Me.ICA_Hotkeys.Controls.Add(Me.Label142)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox61)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox62)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox63)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox64)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox65)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox66)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox67)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox68)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox69)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox70)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox71)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox72)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox73)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox74)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox75)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox76)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox77)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox78)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox80)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox81)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox82)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox83)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox84)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox85)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox86)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox87)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox88)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox89)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox90)
        Me.ICA_Hotkeys.Controls.Add(Me.ComboBox91)
        resources.ApplyResources(Me.ICA_Hotkeys, "ICA_Hotkeys")
        Me.ICA_Hotkeys.Name = "ICA_Hotkeys"
        Me.ICA_Hotkeys.UseVisualStyleBackColor = True
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.Name = "Label120"
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.Name = "Label121"
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.Name = "Label122"
        '
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.Name = "Label123"
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.Name = "Label131"
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.Name = "Label132"
        '
        'Label134
        '
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.Name = "Label134"
        '
        'Label135
        '
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.Name = "Label135"
        '
        'Label136
        '
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.Name = "Label136"
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.Name = "Label137"
        '
        'Label138
        '
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.Name = "Label138"
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.Name = "Label139"
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.Name = "Label140"
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.Name = "Label141"
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.Name = "Label142"
        '
        'ComboBox61
        '
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {resources.GetString("ComboBox61.Items"), resources.GetString("ComboBox61.Items1"), resources.GetString("ComboBox61.Items2"), resources.GetString("ComboBox61.Items3"), resources.GetString("ComboBox61.Items4"), resources.GetString("ComboBox61.Items5"), resources.GetString("ComboBox61.Items6"), resources.GetString("ComboBox61.Items7"), resources.GetString("ComboBox61.Items8"), resources.GetString("ComboBox61.Items9"), resources.GetString("ComboBox61.Items10"), resources.GetString("ComboBox61.Items11"), resources.GetString("ComboBox61.Items12"), resources.GetString("ComboBox61.Items13"), resources.GetString("ComboBox61.Items14")})
        resources.ApplyResources(Me.ComboBox61, "ComboBox61")
        Me.ComboBox61.Name = "ComboBox61"
        '
        'ComboBox62
        '
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {resources.GetString("ComboBox62.Items"), resources.GetString("ComboBox62.Items1"), resources.GetString("ComboBox62.Items2"), resources.GetString("ComboBox62.Items3"), resources.GetString("ComboBox62.Items4"), resources.GetString("ComboBox62.Items5")})
        resources.ApplyResources(Me.ComboBox62, "ComboBox62")
        Me.ComboBox62.Name = "ComboBox62"
        '
        'ComboBox63
        '
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {resources.GetString("ComboBox63.Items"), resources.GetString("ComboBox63.Items1"), resources.GetString("ComboBox63.Items2"), resources.GetString("ComboBox63.Items3"), resources.GetString("ComboBox63.Items4"), resources.GetString("ComboBox63.Items5"), resources.GetString("ComboBox63.Items6"), resources.GetString("ComboBox63.Items7"), resources.GetString("ComboBox63.Items8"), resources.GetString("ComboBox63.Items9"), resources.GetString("ComboBox63.Items10"), resources.GetString("ComboBox63.Items11"), resources.GetString("ComboBox63.Items12"), resources.GetString("ComboBox63.Items13"), resources.GetString("ComboBox63.Items14")})
        resources.ApplyResources(Me.ComboBox63, "ComboBox63")
        Me.ComboBox63.Name = "ComboBox63"
        '
        'ComboBox64
        '
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {resources.GetString("ComboBox64.Items"), resources.GetString("ComboBox64.Items1"), resources.GetString("ComboBox64.Items2"), resources.GetString("ComboBox64.Items3"), resources.GetString("ComboBox64.Items4"), resources.GetString("ComboBox64.Items5")})
        resources.ApplyResources(Me.ComboBox64, "ComboBox64")
        Me.ComboBox64.Name = "ComboBox64"
        '
        'ComboBox65
        '
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Items.AddRange(New Object() {resources.GetString("ComboBox65.Items"), resources.GetString("ComboBox65.Items1"), resources.GetString("ComboBox65.Items2"), resources.GetString("ComboBox65.Items3"), resources.GetString("ComboBox65.Items4"), resources.GetString("ComboBox65.Items5"), resources.GetString("ComboBox65.Items6"), resources.GetString("ComboBox65.Items7"), resources.GetString("ComboBox65.Items8"), resources.GetString("ComboBox65.Items9"), resources.GetString("ComboBox65.Items10"), resources.GetString("ComboBox65.Items11"), resources.GetString("ComboBox65.Items12"), resources.GetString("ComboBox65.Items13"), resources.GetString("ComboBox65.Items14")})
        resources.ApplyResources(Me.ComboBox65, "ComboBox65")
        Me.ComboBox65.Name = "ComboBox65"
        '
        'ComboBox66
        '
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Items.AddRange(New Object() {resources.GetString("ComboBox66.Items"), resources.GetString("ComboBox66.Items1"), resources.GetString("ComboBox66.Items2"), resources.GetString("ComboBox66.Items3"), resources.GetString("ComboBox66.Items4"), resources.GetString("ComboBox66.Items5")})
        resources.ApplyResources(Me.ComboBox66, "ComboBox66")
        Me.ComboBox66.Name = "ComboBox66"
        '
        'ComboBox67
        '
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Items.AddRange(New Object() {resources.GetString("ComboBox67.Items"), resources.GetString("ComboBox67.Items1"), resources.GetString("ComboBox67.Items2"), resources.GetString("ComboBox67.Items3"), resources.GetString("ComboBox67.Items4"), resources.GetString("ComboBox67.Items5"), resources.GetString("ComboBox67.Items6"), resources.GetString("ComboBox67.Items7"), resources.GetString("ComboBox67.Items8"), resources.GetString("ComboBox67.Items9"), resources.GetString("ComboBox67.Items10"), resources.GetString("ComboBox67.Items11"), resources.GetString("ComboBox67.Items12"), resources.GetString("ComboBox67.Items13"), resources.GetString("ComboBox67.Items14")})
        resources.ApplyResources(Me.ComboBox67, "ComboBox67")
        Me.ComboBox67.Name = "ComboBox67"
        '
        'ComboBox68
        '
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Items.AddRange(New Object() {resources.GetString("ComboBox68.Items"), resources.GetString("ComboBox68.Items1"), resources.GetString("ComboBox68.Items2"), resources.GetString("ComboBox68.Items3"), resources.GetString("ComboBox68.Items4"), resources.GetString("ComboBox68.Items5")})
        resources.ApplyResources(Me.ComboBox68, "ComboBox68")
        Me.ComboBox68.Name = "ComboBox68"
        '
        'ComboBox69
        '
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Items.AddRange(New Object() {resources.GetString("ComboBox69.Items"), resources.GetString("ComboBox69.Items1"), resources.GetString("ComboBox69.Items2"), resources.GetString("ComboBox69.Items3"), resources.GetString("ComboBox69.Items4"), resources.GetString("ComboBox69.Items5"), resources.GetString("ComboBox69.Items6"), resources.GetString("ComboBox69.Items7"), resources.GetString("ComboBox69.Items8"), resources.GetString("ComboBox69.Items9"), resources.GetString("ComboBox69.Items10"), resources.GetString("ComboBox69.Items11"), resources.GetString("ComboBox69.Items12"), resources.GetString("ComboBox69.Items13"), resources.GetString("ComboBox69.Items14")})
        resources.ApplyResources(Me.ComboBox69, "ComboBox69")
        Me.ComboBox69.Name = "ComboBox69"
        '
        'ComboBox70
        '
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Items.AddRange(New Object() {resources.GetString("ComboBox70.Items"), resources.GetString("ComboBox70.Items1"), resources.GetString("ComboBox70.Items2"), resources.GetString("ComboBox70.Items3"), resources.GetString("ComboBox70.Items4"), resources.GetString("ComboBox70.Items5")})
        resources.ApplyResources(Me.ComboBox70, "ComboBox70")
        Me.ComboBox70.Name = "ComboBox70"
        '
        'ComboBox71
        '
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Items.AddRange(New Object() {resources.GetString("ComboBox71.Items"), resources.GetString("ComboBox71.Items1"), resources.GetString("ComboBox71.Items2"), resources.GetString("ComboBox71.Items3"), resources.GetString("ComboBox71.Items4"), resources.GetString("ComboBox71.Items5"), resources.GetString("ComboBox71.Items6"), resources.GetString("ComboBox71.Items7"), resources.GetString("ComboBox71.Items8"), resources.GetString("ComboBox71.Items9"), resources.GetString("ComboBox71.Items10"), resources.GetString("ComboBox71.Items11"), resources.GetString("ComboBox71.Items12"), resources.GetString("ComboBox71.Items13"), resources.GetString("ComboBox71.Items14")})
        resources.ApplyResources(Me.ComboBox71, "ComboBox71")
        Me.ComboBox71.Name = "ComboBox71"
        '
        'ComboBox72
        '
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Items.AddRange(New Object() {resources.GetString("ComboBox72.Items"), resources.GetString("ComboBox72.Items1"), resources.GetString("ComboBox72.Items2"), resources.GetString("ComboBox72.Items3"), resources.GetString("ComboBox72.Items4"), resources.GetString("ComboBox72.Items5")})
        resources.ApplyResources(Me.ComboBox72, "ComboBox72")
        Me.ComboBox72.Name = "ComboBox72"
        '
        'ComboBox73
        '
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Items.AddRange(New Object() {resources.GetString("ComboBox73.Items"), resources.GetString("ComboBox73.Items1"), resources.GetString("ComboBox73.Items2"), resources.GetString("ComboBox73.Items3"), resources.GetString("ComboBox73.Items4"), resources.GetString("ComboBox73.Items5"), resources.GetString("ComboBox73.Items6"), resources.GetString("ComboBox73.Items7"), resources.GetString("ComboBox73.Items8"), resources.GetString("ComboBox73.Items9"), resources.GetString("ComboBox73.Items10"), resources.GetString("ComboBox73.Items11"), resources.GetString("ComboBox73.Items12"), resources.GetString("ComboBox73.Items13"), resources.GetString("ComboBox73.Items14")})
        resources.ApplyResources(Me.ComboBox73, "ComboBox73")
        Me.ComboBox73.Name = "ComboBox73"
        '
        'ComboBox74
        '
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Items.AddRange(New Object() {resources.GetString("ComboBox74.Items"), resources.GetString("ComboBox74.Items1"), resources.GetString("ComboBox74.Items2"), resources.GetString("ComboBox74.Items3"), resources.GetString("ComboBox74.Items4"), resources.GetString("ComboBox74.Items5")})
        resources.ApplyResources(Me.ComboBox74, "ComboBox74")
        Me.ComboBox74.Name = "ComboBox74"
        '
        'ComboBox75
        '
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {resources.GetString("ComboBox75.Items"), resources.GetString("ComboBox75.Items1"), resources.GetString("ComboBox75.Items2"), resources.GetString("ComboBox75.Items3"), resources.GetString("ComboBox75.Items4"), resources.GetString("ComboBox75.Items5"), resources.GetString("ComboBox75.Items6"), resources.GetString("ComboBox75.Items7"), resources.GetString("ComboBox75.Items8"), resources.GetString("ComboBox75.Items9"), resources.GetString("ComboBox75.Items10"), resources.GetString("ComboBox75.Items11"), resources.GetString("ComboBox75.Items12"), resources.GetString("ComboBox75.Items13"), resources.GetString("ComboBox75.Items14")})
        resources.ApplyResources(Me.ComboBox75, "ComboBox75")
        Me.ComboBox75.Name = "ComboBox75"
        '
        'ComboBox76
        '
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {resources.GetString("ComboBox76.Items"), resources.GetString("ComboBox76.Items1"), resources.GetString("ComboBox76.Items2"), resources.GetString("ComboBox76.Items3"), resources.GetString("ComboBox76.Items4"), resources.GetString("ComboBox76.Items5")})
        resources.ApplyResources(Me.ComboBox76, "ComboBox76")
        Me.ComboBox76.Name = "ComboBox76"
        '
        'ComboBox77
        '
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {resources.GetString("ComboBox77.Items"), resources.GetString("ComboBox77.Items1"), resources.GetString("ComboBox77.Items2"), resources.GetString("ComboBox77.Items3"), resources.GetString("ComboBox77.Items4"), resources.GetString("ComboBox77.Items5"), resources.GetString("ComboBox77.Items6"), resources.GetString("ComboBox77.Items7"), resources.GetString("ComboBox77.Items8"), resources.GetString("ComboBox77.Items9"), resources.GetString("ComboBox77.Items10"), resources.GetString("ComboBox77.Items11"), resources.GetString("ComboBox77.Items12"), resources.GetString("ComboBox77.Items13"), resources.GetString("ComboBox77.Items14")})
        resources.ApplyResources(Me.ComboBox77, "ComboBox77")
        Me.ComboBox77.Name = "ComboBox77"
        '
        'ComboBox78
        '
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Items.AddRange(New Object() {resources.GetString("ComboBox78.Items"), resources.GetString("ComboBox78.Items1"), resources.GetString("ComboBox78.Items2"), resources.GetString("ComboBox78.Items3"), resources.GetString("ComboBox78.Items4"), resources.GetString("ComboBox78.Items5")})
        resources.ApplyResources(Me.ComboBox78, "ComboBox78")
        Me.ComboBox78.Name = "ComboBox78"
        '
        'ComboBox80
        '
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {resources.GetString("ComboBox80.Items"), resources.GetString("ComboBox80.Items1"), resources.GetString("ComboBox80.Items2"), resources.GetString("ComboBox80.Items3"), resources.GetString("ComboBox80.Items4"), resources.GetString("ComboBox80.Items5"), resources.GetString("ComboBox80.Items6"), resources.GetString("ComboBox80.Items7"), resources.GetString("ComboBox80.Items8"), resources.GetString("ComboBox80.Items9"), resources.GetString("ComboBox80.Items10"), resources.GetString("ComboBox80.Items11"), resources.GetString("ComboBox80.Items12"), resources.GetString("ComboBox80.Items13"), resources.GetString("ComboBox80.Items14")})
        resources.ApplyResources(Me.ComboBox80, "ComboBox80")
        Me.ComboBox80.Name = "ComboBox80"
        '
        'ComboBox81
        '
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Items.AddRange(New Object() {resources.GetString("ComboBox81.Items"), resources.GetString("ComboBox81.Items1"), resources.GetString("ComboBox81.Items2"), resources.GetString("ComboBox81.Items3"), resources.GetString("ComboBox81.Items4"), resources.GetString("ComboBox81.Items5")})
        resources.ApplyResources(Me.ComboBox81, "ComboBox81")
        Me.ComboBox81.Name = "ComboBox81"
        '
        'ComboBox82
        '
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Items.AddRange(New Object() {resources.GetString("ComboBox82.Items"), resources.GetString("ComboBox82.Items1"), resources.GetString("ComboBox82.Items2"), resources.GetString("ComboBox82.Items3"), resources.GetString("ComboBox82.Items4"), resources.GetString("ComboBox82.Items5"), resources.GetString("ComboBox82.Items6"), resources.GetString("ComboBox82.Items7"), resources.GetString("ComboBox82.Items8"), resources.GetString("ComboBox82.Items9"), resources.GetString("ComboBox82.Items10"), resources.GetString("ComboBox82.Items11"), resources.GetString("ComboBox82.Items12"), resources.GetString("ComboBox82.Items13"), resources.GetString("ComboBox82.Items14")})
        resources.ApplyResources(Me.ComboBox82, "ComboBox82")
        Me.ComboBox82.Name = "ComboBox82"
        '
        'ComboBox83
        '
        Me.ComboBox83.FormattingEnabled = True
        Me.ComboBox83.Items.AddRange(New Object() {resources.GetString("ComboBox83.Items"), resources.GetString("ComboBox83.Items1"), resources.GetString("ComboBox83.Items2"), resources.GetString("ComboBox83.Items3"), resources.GetString("ComboBox83.Items4"), resources.GetString("ComboBox83.Items5")})
        resources.ApplyResources(Me.ComboBox83, "ComboBox83")
        Me.ComboBox83.Name = "ComboBox83"
        '
        'ComboBox84
        '
        Me.ComboBox84.FormattingEnabled = True
        Me.ComboBox84.Items.AddRange(New Object() {resources.GetString("ComboBox84.Items"), resources.GetString("ComboBox84.Items1"), resources.GetString("ComboBox84.Items2"), resources.GetString("ComboBox84.Items3"), resources.GetString("ComboBox84.Items4"), resources.GetString("ComboBox84.Items5"), resources.GetString("ComboBox84.Items6"), resources.GetString("ComboBox84.Items7"), resources.GetString("ComboBox84.Items8"), resources.GetString("ComboBox84.Items9"), resources.GetString("ComboBox84.Items10"), resources.GetString("ComboBox84.Items11"), resources.GetString("ComboBox84.Items12"), resources.GetString("ComboBox84.Items13"), resources.GetString("ComboBox84.Items14")})
        resources.ApplyResources(Me.ComboBox84, "ComboBox84")
        Me.ComboBox84.Name = "ComboBox84"
        '
        'ComboBox85
        '
        Me.ComboBox85.FormattingEnabled = True
        Me.ComboBox85.Items.AddRange(New Object() {resources.GetString("ComboBox85.Items"), resources.GetString("ComboBox85.Items1"), resources.GetString("ComboBox85.Items2"), resources.GetString("ComboBox85.Items3"), resources.GetString("ComboBox85.Items4"), resources.GetString("ComboBox85.Items5")})
        resources.ApplyResources(Me.ComboBox85, "ComboBox85")
        Me.ComboBox85.Name = "ComboBox85"
        '
        'ComboBox86
        '
        Me.ComboBox86.FormattingEnabled = True
        Me.ComboBox86.Items.AddRange(New Object() {resources.GetString("ComboBox86.Items"), resources.GetString("ComboBox86.Items1"), resources.GetString("ComboBox86.Items2"), resources.GetString("ComboBox86.Items3"), resources.GetString("ComboBox86.Items4"), resources.GetString("ComboBox86.Items5"), resources.GetString("ComboBox86.Items6"), resources.GetString("ComboBox86.Items7"), resources.GetString("ComboBox86.Items8"), resources.GetString("ComboBox86.Items9"), resources.GetString("ComboBox86.Items10"), resources.GetString("ComboBox86.Items11"), resources.GetString("ComboBox86.Items12"), resources.GetString("ComboBox86.Items13"), resources.GetString("ComboBox86.Items14")})
        resources.ApplyResources(Me.ComboBox86, "ComboBox86")
        Me.ComboBox86.Name = "ComboBox86"
        '
        'ComboBox87
        '
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Items.AddRange(New Object() {resources.GetString("ComboBox87.Items"), resources.GetString("ComboBox87.Items1"), resources.GetString("ComboBox87.Items2"), resources.GetString("ComboBox87.Items3"), resources.GetString("ComboBox87.Items4"), resources.GetString("ComboBox87.Items5")})
        resources.ApplyResources(Me.ComboBox87, "ComboBox87")
        Me.ComboBox87.Name = "ComboBox87"
        '
        'ComboBox88
        '
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Items.AddRange(New Object() {resources.GetString("ComboBox88.Items"), resources.GetString("ComboBox88.Items1"), resources.GetString("ComboBox88.Items2"), resources.GetString("ComboBox88.Items3"), resources.GetString("ComboBox88.Items4"), resources.GetString("ComboBox88.Items5"), resources.GetString("ComboBox88.Items6"), resources.GetString("ComboBox88.Items7"), resources.GetString("ComboBox88.Items8"), resources.GetString("ComboBox88.Items9"), resources.GetString("ComboBox88.Items10"), resources.GetString("ComboBox88.Items11"), resources.GetString("ComboBox88.Items12"), resources.GetString("ComboBox88.Items13"), resources.GetString("ComboBox88.Items14")})
        resources.ApplyResources(Me.ComboBox88, "ComboBox88")
        Me.ComboBox88.Name = "ComboBox88"
        '
        'ComboBox89
        '
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Items.AddRange(New Object() {resources.GetString("ComboBox89.Items"), resources.GetString("ComboBox89.Items1"), resources.GetString("ComboBox89.Items2"), resources.GetString("ComboBox89.Items3"), resources.GetString("ComboBox89.Items4"), resources.GetString("ComboBox89.Items5")})
        resources.ApplyResources(Me.ComboBox89, "ComboBox89")
        Me.ComboBox89.Name = "ComboBox89"
        '
        'ComboBox90
        '
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Items.AddRange(New Object() {resources.GetString("ComboBox90.Items"), resources.GetString("ComboBox90.Items1"), resources.GetString("ComboBox90.Items2"), resources.GetString("ComboBox90.Items3"), resources.GetString("ComboBox90.Items4"), resources.GetString("ComboBox90.Items5"), resources.GetString("ComboBox90.Items6"), resources.GetString("ComboBox90.Items7"), resources.GetString("ComboBox90.Items8"), resources.GetString("ComboBox90.Items9"), resources.GetString("ComboBox90.Items10"), resources.GetString("ComboBox90.Items11"), resources.GetString("ComboBox90.Items12"), resources.GetString("ComboBox90.Items13"), resources.GetString("ComboBox90.Items14")})
        resources.ApplyResources(Me.ComboBox90, "ComboBox90")
        Me.ComboBox90.Name = "ComboBox90"
        '
        'ComboBox91
        '
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {resources.GetString("ComboBox91.Items"), resources.GetString("ComboBox91.Items1"), resources.GetString("ComboBox91.Items2"), resources.GetString("ComboBox91.Items3"), resources.GetString("ComboBox91.Items4"), resources.GetString("ComboBox91.Items5")})
        resources.ApplyResources(Me.ComboBox91, "ComboBox91")
        Me.ComboBox91.Name = "ComboBox91"
        '
        'RDP
        '
        Me.RDP.Controls.Add(Me.CheckBox34)
        Me.RDP.Controls.Add(Me.CheckBox33)
        Me.RDP.Controls.Add(Me.Label144)
        Me.RDP.Controls.Add(Me.Label143)
        Me.RDP.Controls.Add(Me.Edit_Linux_RDP)
        Me.RDP.Controls.Add(Me.RemoveRDP)
        Me.RDP.Controls.Add(Me.AddRDP)
        Me.RDP.Controls.Add(Me.ListView2)
        resources.ApplyResources(Me.RDP, "RDP")
        Me.RDP.Name = "RDP"
        Me.RDP.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'Edit_Linux_RDP
        '
        resources.ApplyResources(Me.Edit_Linux_RDP, "Edit_Linux_RDP")
        Me.Edit_Linux_RDP.Name = "Edit_Linux_RDP"
        Me.Edit_Linux_RDP.UseVisualStyleBackColor = True
        '
        'RemoveRDP
        '
        resources.ApplyResources(Me.RemoveRDP, "RemoveRDP")
        Me.RemoveRDP.Name = "RemoveRDP"
        Me.RemoveRDP.UseVisualStyleBackColor = True
        '
        'AddRDP
        '
        resources.ApplyResources(Me.AddRDP, "AddRDP")
        Me.AddRDP.Name = "AddRDP"
        Me.AddRDP.UseVisualStyleBackColor = True
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListView2.FullRowSelect = True
        resources.ApplyResources(Me.ListView2, "ListView2")
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        resources.ApplyResources(Me.ColumnHeader7, "ColumnHeader7")
        '
        'ColumnHeader8
        '
        resources.ApplyResources(Me.ColumnHeader8, "ColumnHeader8")
        '
        'ColumnHeader9
        '
        resources.ApplyResources(Me.ColumnHeader9, "ColumnHeader9")
        '
        'Firefox
        '
        Me.Firefox.Controls.Add(Me.TextBox39)
        Me.Firefox.Controls.Add(Me.Label116)
        Me.Firefox.Controls.Add(Me.Edit_Linux_Firefox)
        Me.Firefox.Controls.Add(Me.RemoveFF)
        Me.Firefox.Controls.Add(Me.AddFF)
        Me.Firefox.Controls.Add(Me.ListView3)
        Me.Firefox.Controls.Add(Me.TextBox7)
        Me.Firefox.Controls.Add(Me.Label357)
        resources.ApplyResources(Me.Firefox, "Firefox")
        Me.Firefox.Name = "Firefox"
        Me.Firefox.UseVisualStyleBackColor = True
        '
        'TextBox39
        '
        resources.ApplyResources(Me.TextBox39, "TextBox39")
        Me.TextBox39.Name = "TextBox39"
        '
        'Edit_Linux_Firefox
        '
        resources.ApplyResources(Me.Edit_Linux_Firefox, "Edit_Linux_Firefox")
        Me.Edit_Linux_Firefox.Name = "Edit_Linux_Firefox"
        Me.Edit_Linux_Firefox.UseVisualStyleBackColor = True
        '
        'RemoveFF
        '
        resources.ApplyResources(Me.RemoveFF, "RemoveFF")
        Me.RemoveFF.Name = "RemoveFF"
        Me.RemoveFF.UseVisualStyleBackColor = True
        '
        'AddFF
        '
        resources.ApplyResources(Me.AddFF, "AddFF")
        Me.AddFF.Name = "AddFF"
        Me.AddFF.UseVisualStyleBackColor = True
        '
        'ListView3
        '
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.ListView3.FullRowSelect = True
        resources.ApplyResources(Me.ListView3, "ListView3")
        Me.ListView3.MultiSelect = False
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        resources.ApplyResources(Me.ColumnHeader10, "ColumnHeader10")
        '
        'ColumnHeader11
        '
        resources.ApplyResources(Me.ColumnHeader11, "ColumnHeader11")
        '
        'ColumnHeader12
        '
        resources.ApplyResources(Me.ColumnHeader12, "ColumnHeader12")
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'Terminal_Emulation
        '
        Me.Terminal_Emulation.Controls.Add(Me.Edit_Linux_TEC)
        Me.Terminal_Emulation.Controls.Add(Me.RemoveTEC)
        Me.Terminal_Emulation.Controls.Add(Me.AddTEC)
        Me.Terminal_Emulation.Controls.Add(Me.ListView4)
        resources.ApplyResources(Me.Terminal_Emulation, "Terminal_Emulation")
        Me.Terminal_Emulation.Name = "Terminal_Emulation"
        Me.Terminal_Emulation.UseVisualStyleBackColor = True
        '
        'Edit_Linux_TEC
        '
        resources.ApplyResources(Me.Edit_Linux_TEC, "Edit_Linux_TEC")
        Me.Edit_Linux_TEC.Name = "Edit_Linux_TEC"
        Me.Edit_Linux_TEC.UseVisualStyleBackColor = True
        '
        'RemoveTEC
        '
        resources.ApplyResources(Me.RemoveTEC, "RemoveTEC")
        Me.RemoveTEC.Name = "RemoveTEC"
        Me.RemoveTEC.UseVisualStyleBackColor = True
        '
        'AddTEC
        '
        resources.ApplyResources(Me.AddTEC, "AddTEC")
        Me.AddTEC.Name = "AddTEC"
        Me.AddTEC.UseVisualStyleBackColor = True
        '
        'ListView4
        '
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.ListView4.FullRowSelect = True
        resources.ApplyResources(Me.ListView4, "ListView4")
        Me.ListView4.MultiSelect = False
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView4.UseCompatibleStateImageBehavior = False
        Me.ListView4.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        resources.ApplyResources(Me.ColumnHeader13, "ColumnHeader13")
        '
        'ColumnHeader14
        '
        resources.ApplyResources(Me.ColumnHeader14, "ColumnHeader14")
        '
        'ColumnHeader15
        '
        resources.ApplyResources(Me.ColumnHeader15, "ColumnHeader15")
        '
        'SSH
        '
        Me.SSH.Controls.Add(Me.Edit_Linux_SSH)
        Me.SSH.Controls.Add(Me.RemoveSSH)
        Me.SSH.Controls.Add(Me.AddSSH)
        Me.SSH.Controls.Add(Me.ListView5)
        resources.ApplyResources(Me.SSH, "SSH")
        Me.SSH.Name = "SSH"
        Me.SSH.UseVisualStyleBackColor = True
        '
        'Edit_Linux_SSH
        '
        resources.ApplyResources(Me.Edit_Linux_SSH, "Edit_Linux_SSH")
        Me.Edit_Linux_SSH.Name = "Edit_Linux_SSH"
        Me.Edit_Linux_SSH.UseVisualStyleBackColor = True
        '
        'RemoveSSH
        '
        resources.ApplyResources(Me.RemoveSSH, "RemoveSSH")
        Me.RemoveSSH.Name = "RemoveSSH"
        Me.RemoveSSH.UseVisualStyleBackColor = True
        '
        'AddSSH
        '
        resources.ApplyResources(Me.AddSSH, "AddSSH")
        Me.AddSSH.Name = "AddSSH"
        Me.AddSSH.UseVisualStyleBackColor = True
        '
        'ListView5
        '
        Me.ListView5.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18})
        Me.ListView5.FullRowSelect = True
        resources.ApplyResources(Me.ListView5, "ListView5")
        Me.ListView5.MultiSelect = False
        Me.ListView5.Name = "ListView5"
        Me.ListView5.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView5.UseCompatibleStateImageBehavior = False
        Me.ListView5.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        resources.ApplyResources(Me.ColumnHeader16, "ColumnHeader16")
        '
        'ColumnHeader17
        '
        resources.ApplyResources(Me.ColumnHeader17, "ColumnHeader17")
        '
        'ColumnHeader18
        '
        resources.ApplyResources(Me.ColumnHeader18, "ColumnHeader18")
        '
        'VDM
        '
        Me.VDM.Controls.Add(Me.EditVDM)
        Me.VDM.Controls.Add(Me.RemoveVDM)
        Me.VDM.Controls.Add(Me.AddVDM)
        Me.VDM.Controls.Add(Me.ListView8)
        resources.ApplyResources(Me.VDM, "VDM")
        Me.VDM.Name = "VDM"
        Me.VDM.UseVisualStyleBackColor = True
        '
        'EditVDM
        '
        resources.ApplyResources(Me.EditVDM, "EditVDM")
        Me.EditVDM.Name = "EditVDM"
        Me.EditVDM.UseVisualStyleBackColor = True
        '
        'RemoveVDM
        '
        resources.ApplyResources(Me.RemoveVDM, "RemoveVDM")
        Me.RemoveVDM.Name = "RemoveVDM"
        Me.RemoveVDM.UseVisualStyleBackColor = True
        '
        'AddVDM
        '
        resources.ApplyResources(Me.AddVDM, "AddVDM")
        Me.AddVDM.Name = "AddVDM"
        Me.AddVDM.UseVisualStyleBackColor = True
        '
        'ListView8
        '
        Me.ListView8.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader25})
        Me.ListView8.FullRowSelect = True
        resources.ApplyResources(Me.ListView8, "ListView8")
        Me.ListView8.MultiSelect = False
        Me.ListView8.Name = "ListView8"
        Me.ListView8.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView8.UseCompatibleStateImageBehavior = False
        Me.ListView8.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        '
        'ColumnHeader2
        '
        resources.ApplyResources(Me.ColumnHeader2, "ColumnHeader2")
        '
        'ColumnHeader25
        '
        resources.ApplyResources(Me.ColumnHeader25, "ColumnHeader25")
        '
        'VNC_Client
        '
        Me.VNC_Client.Controls.Add(Me.Edit_Linux_VNC)
        Me.VNC_Client.Controls.Add(Me.RemoveVNC)
        Me.VNC_Client.Controls.Add(Me.AddVNC)
        Me.VNC_Client.Controls.Add(Me.ListView7)
        resources.ApplyResources(Me.VNC_Client, "VNC_Client")
        Me.VNC_Client.Name = "VNC_Client"
        Me.VNC_Client.UseVisualStyleBackColor = True
        '
        'Edit_Linux_VNC
        '
        resources.ApplyResources(Me.Edit_Linux_VNC, "Edit_Linux_VNC")
        Me.Edit_Linux_VNC.Name = "Edit_Linux_VNC"
        Me.Edit_Linux_VNC.UseVisualStyleBackColor = True
        '
        'RemoveVNC
        '
        resources.ApplyResources(Me.RemoveVNC, "RemoveVNC")
        Me.RemoveVNC.Name = "RemoveVNC"
        Me.RemoveVNC.UseVisualStyleBackColor = True
        '
        'AddVNC
        '
        resources.ApplyResources(Me.AddVNC, "AddVNC")
        Me.AddVNC.Name = "AddVNC"
        Me.AddVNC.UseVisualStyleBackColor = True
        '
        'ListView7
        '
        Me.ListView7.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24})
        Me.ListView7.FullRowSelect = True
        resources.ApplyResources(Me.ListView7, "ListView7")
        Me.ListView7.MultiSelect = False
        Me.ListView7.Name = "ListView7"
        Me.ListView7.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView7.UseCompatibleStateImageBehavior = False
        Me.ListView7.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader22
        '
        resources.ApplyResources(Me.ColumnHeader22, "ColumnHeader22")
        '
        'ColumnHeader23
        '
        resources.ApplyResources(Me.ColumnHeader23, "ColumnHeader23")
        '
        'ColumnHeader24
        '
        resources.ApplyResources(Me.ColumnHeader24, "ColumnHeader24")
        '
        'XDMCP
        '
        Me.XDMCP.Controls.Add(Me.Edit_Linux_XDMCP)
        Me.XDMCP.Controls.Add(Me.RemoveXDMCP)
        Me.XDMCP.Controls.Add(Me.AddXDMCP)
        Me.XDMCP.Controls.Add(Me.ListView6)
        resources.ApplyResources(Me.XDMCP, "XDMCP")
        Me.XDMCP.Name = "XDMCP"
        Me.XDMCP.UseVisualStyleBackColor = True
        '
        'Edit_Linux_XDMCP
        '
        resources.ApplyResources(Me.Edit_Linux_XDMCP, "Edit_Linux_XDMCP")
        Me.Edit_Linux_XDMCP.Name = "Edit_Linux_XDMCP"
        Me.Edit_Linux_XDMCP.UseVisualStyleBackColor = True
        '
        'RemoveXDMCP
        '
        resources.ApplyResources(Me.RemoveXDMCP, "RemoveXDMCP")
        Me.RemoveXDMCP.Name = "RemoveXDMCP"
        Me.RemoveXDMCP.UseVisualStyleBackColor = True
        '
        'AddXDMCP
        '
        resources.ApplyResources(Me.AddXDMCP, "AddXDMCP")
        Me.AddXDMCP.Name = "AddXDMCP"
        Me.AddXDMCP.UseVisualStyleBackColor = True
        '
        'ListView6
        '
        Me.ListView6.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21})
        Me.ListView6.FullRowSelect = True
        resources.ApplyResources(Me.ListView6, "ListView6")
        Me.ListView6.MultiSelect = False
        Me.ListView6.Name = "ListView6"
        Me.ListView6.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView6.UseCompatibleStateImageBehavior = False
        Me.ListView6.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader19
        '
        resources.ApplyResources(Me.ColumnHeader19, "ColumnHeader19")
        '
        'ColumnHeader20
        '
        resources.ApplyResources(Me.ColumnHeader20, "ColumnHeader20")
        '
        'ColumnHeader21
        '
        resources.ApplyResources(Me.ColumnHeader21, "ColumnHeader21")
        '
        'Custom
        '
        Me.Custom.Controls.Add(Me.EditCustom)
        Me.Custom.Controls.Add(Me.RemoveCustom)
        Me.Custom.Controls.Add(Me.AddCustom)
        Me.Custom.Controls.Add(Me.ListView9)
        resources.ApplyResources(Me.Custom, "Custom")
        Me.Custom.Name = "Custom"
        Me.Custom.UseVisualStyleBackColor = True
        '
        'EditCustom
        '
        resources.ApplyResources(Me.EditCustom, "EditCustom")
        Me.EditCustom.Name = "EditCustom"
        Me.EditCustom.UseVisualStyleBackColor = True
        '
        'RemoveCustom
        '
        resources.ApplyResources(Me.RemoveCustom, "RemoveCustom")
        Me.RemoveCustom.Name = "RemoveCustom"
        Me.RemoveCustom.UseVisualStyleBackColor = True
        '
        'AddCustom
        '
        resources.ApplyResources(Me.AddCustom, "AddCustom")
        Me.AddCustom.Name = "AddCustom"
        Me.AddCustom.UseVisualStyleBackColor = True
        '
        'ListView9
        '
        Me.ListView9.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28})
        Me.ListView9.FullRowSelect = True
        resources.ApplyResources(Me.ListView9, "ListView9")
        Me.ListView9.MultiSelect = False
        Me.ListView9.Name = "ListView9"
        Me.ListView9.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView9.UseCompatibleStateImageBehavior = False
        Me.ListView9.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader26
        '
        resources.ApplyResources(Me.ColumnHeader26, "ColumnHeader26")
        '
        'ColumnHeader27
        '
        resources.ApplyResources(Me.ColumnHeader27, "ColumnHeader27")
        '
        'ColumnHeader28
        '
        resources.ApplyResources(Me.ColumnHeader28, "ColumnHeader28")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "ini"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        Me.OpenFileDialog1.InitialDirectory = "c:\"
        Me.OpenFileDialog1.RestoreDirectory = True
        '
        'Label160
        '
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.Name = "Label160"
        Me.ToolTip1.SetToolTip(Me.Label160, resources.GetString("Label160.ToolTip"))
        '
        'TextBox58
        '
        resources.ApplyResources(Me.TextBox58, "TextBox58")
        Me.TextBox58.Name = "TextBox58"
        '
        'Linuxv7
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Linuxv7"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.General1.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.General2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.General3.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Display.ResumeLayout(False)
        Me.Display.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Time.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.Network.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.Login.ResumeLayout(False)
        Me.Login.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.VNC.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Printing.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.Local.ResumeLayout(False)
        Me.Local.PerformLayout()
        Me.LPD.ResumeLayout(False)
        Me.LPD.PerformLayout()
        Me.JetDirect.ResumeLayout(False)
        Me.JetDirect.PerformLayout()
        Me.SMB.ResumeLayout(False)
        Me.SMB.PerformLayout()
        Me.ThinPrint.ResumeLayout(False)
        Me.ThinPrint.PerformLayout()
        Me.Wireless.ResumeLayout(False)
        Me.Wireless.PerformLayout()
        Me.ICA.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.GeneralICA.ResumeLayout(False)
        Me.GeneralICA.PerformLayout()
        Me.ICA_Sessions.ResumeLayout(False)
        Me.ICA_Hotkeys.ResumeLayout(False)
        Me.ICA_Hotkeys.PerformLayout()
        Me.RDP.ResumeLayout(False)
        Me.RDP.PerformLayout()
        Me.Firefox.ResumeLayout(False)
        Me.Firefox.PerformLayout()
        Me.Terminal_Emulation.ResumeLayout(False)
        Me.SSH.ResumeLayout(False)
        Me.VDM.ResumeLayout(False)
        Me.VNC_Client.ResumeLayout(False)
        Me.XDMCP.ResumeLayout(False)
        Me.Custom.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
