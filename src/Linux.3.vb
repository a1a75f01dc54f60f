Partial Public Class Linux
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux))
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Name = "Label61"
        Me.ToolTip1.SetToolTip(Me.Label61, resources.GetString("Label61.ToolTip"))
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        Me.ToolTip1.SetToolTip(Me.Label55, resources.GetString("Label55.ToolTip"))
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Name = "Label60"
        Me.ToolTip1.SetToolTip(Me.Label60, resources.GetString("Label60.ToolTip"))
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Name = "Label54"
        Me.ToolTip1.SetToolTip(Me.Label54, resources.GetString("Label54.ToolTip"))
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        Me.ToolTip1.SetToolTip(Me.Label51, resources.GetString("Label51.ToolTip"))
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        Me.ToolTip1.SetToolTip(Me.Label50, resources.GetString("Label50.ToolTip"))
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        Me.ToolTip1.SetToolTip(Me.Label49, resources.GetString("Label49.ToolTip"))
        '
        'ComboBox61
        '
        resources.ApplyResources(Me.ComboBox61, "ComboBox61")
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {resources.GetString("ComboBox61.Items"), resources.GetString("ComboBox61.Items1"), resources.GetString("ComboBox61.Items2"), resources.GetString("ComboBox61.Items3"), resources.GetString("ComboBox61.Items4"), resources.GetString("ComboBox61.Items5"), resources.GetString("ComboBox61.Items6"), resources.GetString("ComboBox61.Items7"), resources.GetString("ComboBox61.Items8"), resources.GetString("ComboBox61.Items9"), resources.GetString("ComboBox61.Items10"), resources.GetString("ComboBox61.Items11"), resources.GetString("ComboBox61.Items12"), resources.GetString("ComboBox61.Items13"), resources.GetString("ComboBox61.Items14")})
        Me.ComboBox61.Name = "ComboBox61"
        Me.ToolTip1.SetToolTip(Me.ComboBox61, resources.GetString("ComboBox61.ToolTip"))
        '
        'ComboBox62
        '
        resources.ApplyResources(Me.ComboBox62, "ComboBox62")
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {resources.GetString("ComboBox62.Items"), resources.GetString("ComboBox62.Items1"), resources.GetString("ComboBox62.Items2"), resources.GetString("ComboBox62.Items3"), resources.GetString("ComboBox62.Items4"), resources.GetString("ComboBox62.Items5")})
        Me.ComboBox62.Name = "ComboBox62"
        Me.ToolTip1.SetToolTip(Me.ComboBox62, resources.GetString("ComboBox62.ToolTip"))
        '
        'ComboBox63
        '
        resources.ApplyResources(Me.ComboBox63, "ComboBox63")
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {resources.GetString("ComboBox63.Items"), resources.GetString("ComboBox63.Items1"), resources.GetString("ComboBox63.Items2"), resources.GetString("ComboBox63.Items3"), resources.GetString("ComboBox63.Items4"), resources.GetString("ComboBox63.Items5"), resources.GetString("ComboBox63.Items6"), resources.GetString("ComboBox63.Items7"), resources.GetString("ComboBox63.Items8"), resources.GetString("ComboBox63.Items9"), resources.GetString("ComboBox63.Items10"), resources.GetString("ComboBox63.Items11"), resources.GetString("ComboBox63.Items12"), resources.GetString("ComboBox63.Items13"), resources.GetString("ComboBox63.Items14")})
        Me.ComboBox63.Name = "ComboBox63"
        Me.ToolTip1.SetToolTip(Me.ComboBox63, resources.GetString("ComboBox63.ToolTip"))
        '
        'ComboBox64
        '
        resources.ApplyResources(Me.ComboBox64, "ComboBox64")
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {resources.GetString("ComboBox64.Items"), resources.GetString("ComboBox64.Items1"), resources.GetString("ComboBox64.Items2"), resources.GetString("ComboBox64.Items3"), resources.GetString("ComboBox64.Items4"), resources.GetString("ComboBox64.Items5")})
        Me.ComboBox64.Name = "ComboBox64"
        Me.ToolTip1.SetToolTip(Me.ComboBox64, resources.GetString("ComboBox64.ToolTip"))
        '
        'ComboBox65
        '
        resources.ApplyResources(Me.ComboBox65, "ComboBox65")
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Items.AddRange(New Object() {resources.GetString("ComboBox65.Items"), resources.GetString("ComboBox65.Items1"), resources.GetString("ComboBox65.Items2"), resources.GetString("ComboBox65.Items3"), resources.GetString("ComboBox65.Items4"), resources.GetString("ComboBox65.Items5"), resources.GetString("ComboBox65.Items6"), resources.GetString("ComboBox65.Items7"), resources.GetString("ComboBox65.Items8"), resources.GetString("ComboBox65.Items9"), resources.GetString("ComboBox65.Items10"), resources.GetString("ComboBox65.Items11"), resources.GetString("ComboBox65.Items12"), resources.GetString("ComboBox65.Items13"), resources.GetString("ComboBox65.Items14")})
        Me.ComboBox65.Name = "ComboBox65"
        Me.ToolTip1.SetToolTip(Me.ComboBox65, resources.GetString("ComboBox65.ToolTip"))
        '
        'ComboBox66
        '
        resources.ApplyResources(Me.ComboBox66, "ComboBox66")
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Items.AddRange(New Object() {resources.GetString("ComboBox66.Items"), resources.GetString("ComboBox66.Items1"), resources.GetString("ComboBox66.Items2"), resources.GetString("ComboBox66.Items3"), resources.GetString("ComboBox66.Items4"), resources.GetString("ComboBox66.Items5")})
        Me.ComboBox66.Name = "ComboBox66"
        Me.ToolTip1.SetToolTip(Me.ComboBox66, resources.GetString("ComboBox66.ToolTip"))
        '
        'ComboBox67
        '
        resources.ApplyResources(Me.ComboBox67, "ComboBox67")
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Items.AddRange(New Object() {resources.GetString("ComboBox67.Items"), resources.GetString("ComboBox67.Items1"), resources.GetString("ComboBox67.Items2"), resources.GetString("ComboBox67.Items3"), resources.GetString("ComboBox67.Items4"), resources.GetString("ComboBox67.Items5"), resources.GetString("ComboBox67.Items6"), resources.GetString("ComboBox67.Items7"), resources.GetString("ComboBox67.Items8"), resources.GetString("ComboBox67.Items9"), resources.GetString("ComboBox67.Items10"), resources.GetString("ComboBox67.Items11"), resources.GetString("ComboBox67.Items12"), resources.GetString("ComboBox67.Items13"), resources.GetString("ComboBox67.Items14")})
        Me.ComboBox67.Name = "ComboBox67"
        Me.ToolTip1.SetToolTip(Me.ComboBox67, resources.GetString("ComboBox67.ToolTip"))
        '
        'ComboBox68
        '
        resources.ApplyResources(Me.ComboBox68, "ComboBox68")
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Items.AddRange(New Object() {resources.GetString("ComboBox68.Items"), resources.GetString("ComboBox68.Items1"), resources.GetString("ComboBox68.Items2"), resources.GetString("ComboBox68.Items3"), resources.GetString("ComboBox68.Items4"), resources.GetString("ComboBox68.Items5")})
        Me.ComboBox68.Name = "ComboBox68"
        Me.ToolTip1.SetToolTip(Me.ComboBox68, resources.GetString("ComboBox68.ToolTip"))
        '
        'ComboBox69
        '
        resources.ApplyResources(Me.ComboBox69, "ComboBox69")
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Items.AddRange(New Object() {resources.GetString("ComboBox69.Items"), resources.GetString("ComboBox69.Items1"), resources.GetString("ComboBox69.Items2"), resources.GetString("ComboBox69.Items3"), resources.GetString("ComboBox69.Items4"), resources.GetString("ComboBox69.Items5"), resources.GetString("ComboBox69.Items6"), resources.GetString("ComboBox69.Items7"), resources.GetString("ComboBox69.Items8"), resources.GetString("ComboBox69.Items9"), resources.GetString("ComboBox69.Items10"), resources.GetString("ComboBox69.Items11"), resources.GetString("ComboBox69.Items12"), resources.GetString("ComboBox69.Items13"), resources.GetString("ComboBox69.Items14")})
        Me.ComboBox69.Name = "ComboBox69"
        Me.ToolTip1.SetToolTip(Me.ComboBox69, resources.GetString("ComboBox69.ToolTip"))
        '
        'ComboBox70
        '
        resources.ApplyResources(Me.ComboBox70, "ComboBox70")
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Items.AddRange(New Object() {resources.GetString("ComboBox70.Items"), resources.GetString("ComboBox70.Items1"), resources.GetString("ComboBox70.Items2"), resources.GetString("ComboBox70.Items3"), resources.GetString("ComboBox70.Items4"), resources.GetString("ComboBox70.Items5")})
        Me.ComboBox70.Name = "ComboBox70"
        Me.ToolTip1.SetToolTip(Me.ComboBox70, resources.GetString("ComboBox70.ToolTip"))
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.Name = "CheckBox8"
        Me.ToolTip1.SetToolTip(Me.CheckBox8, resources.GetString("CheckBox8.ToolTip"))
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'ComboBox60
        '
        resources.ApplyResources(Me.ComboBox60, "ComboBox60")
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {resources.GetString("ComboBox60.Items"), resources.GetString("ComboBox60.Items1"), resources.GetString("ComboBox60.Items2"), resources.GetString("ComboBox60.Items3"), resources.GetString("ComboBox60.Items4"), resources.GetString("ComboBox60.Items5"), resources.GetString("ComboBox60.Items6"), resources.GetString("ComboBox60.Items7"), resources.GetString("ComboBox60.Items8"), resources.GetString("ComboBox60.Items9"), resources.GetString("ComboBox60.Items10"), resources.GetString("ComboBox60.Items11"), resources.GetString("ComboBox60.Items12"), resources.GetString("ComboBox60.Items13"), resources.GetString("ComboBox60.Items14")})
        Me.ComboBox60.Name = "ComboBox60"
        Me.ToolTip1.SetToolTip(Me.ComboBox60, resources.GetString("ComboBox60.ToolTip"))
        '
        'ComboBox50
        '
        resources.ApplyResources(Me.ComboBox50, "ComboBox50")
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {resources.GetString("ComboBox50.Items"), resources.GetString("ComboBox50.Items1"), resources.GetString("ComboBox50.Items2"), resources.GetString("ComboBox50.Items3"), resources.GetString("ComboBox50.Items4"), resources.GetString("ComboBox50.Items5")})
        Me.ComboBox50.Name = "ComboBox50"
        Me.ToolTip1.SetToolTip(Me.ComboBox50, resources.GetString("ComboBox50.ToolTip"))
        '
        'ComboBox59
        '
        resources.ApplyResources(Me.ComboBox59, "ComboBox59")
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Items.AddRange(New Object() {resources.GetString("ComboBox59.Items"), resources.GetString("ComboBox59.Items1"), resources.GetString("ComboBox59.Items2"), resources.GetString("ComboBox59.Items3"), resources.GetString("ComboBox59.Items4"), resources.GetString("ComboBox59.Items5"), resources.GetString("ComboBox59.Items6"), resources.GetString("ComboBox59.Items7"), resources.GetString("ComboBox59.Items8"), resources.GetString("ComboBox59.Items9"), resources.GetString("ComboBox59.Items10"), resources.GetString("ComboBox59.Items11"), resources.GetString("ComboBox59.Items12"), resources.GetString("ComboBox59.Items13"), resources.GetString("ComboBox59.Items14")})
        Me.ComboBox59.Name = "ComboBox59"
        Me.ToolTip1.SetToolTip(Me.ComboBox59, resources.GetString("ComboBox59.ToolTip"))
        '
        'ComboBox49
        '
        resources.ApplyResources(Me.ComboBox49, "ComboBox49")
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {resources.GetString("ComboBox49.Items"), resources.GetString("ComboBox49.Items1"), resources.GetString("ComboBox49.Items2"), resources.GetString("ComboBox49.Items3"), resources.GetString("ComboBox49.Items4"), resources.GetString("ComboBox49.Items5")})
        Me.ComboBox49.Name = "ComboBox49"
        Me.ToolTip1.SetToolTip(Me.ComboBox49, resources.GetString("ComboBox49.ToolTip"))
        '
        'ComboBox58
        '
        resources.ApplyResources(Me.ComboBox58, "ComboBox58")
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Items.AddRange(New Object() {resources.GetString("ComboBox58.Items"), resources.GetString("ComboBox58.Items1"), resources.GetString("ComboBox58.Items2"), resources.GetString("ComboBox58.Items3"), resources.GetString("ComboBox58.Items4"), resources.GetString("ComboBox58.Items5"), resources.GetString("ComboBox58.Items6"), resources.GetString("ComboBox58.Items7"), resources.GetString("ComboBox58.Items8"), resources.GetString("ComboBox58.Items9"), resources.GetString("ComboBox58.Items10"), resources.GetString("ComboBox58.Items11"), resources.GetString("ComboBox58.Items12"), resources.GetString("ComboBox58.Items13"), resources.GetString("ComboBox58.Items14")})
        Me.ComboBox58.Name = "ComboBox58"
        Me.ToolTip1.SetToolTip(Me.ComboBox58, resources.GetString("ComboBox58.ToolTip"))
        '
        'ComboBox48
        '
        resources.ApplyResources(Me.ComboBox48, "ComboBox48")
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {resources.GetString("ComboBox48.Items"), resources.GetString("ComboBox48.Items1"), resources.GetString("ComboBox48.Items2"), resources.GetString("ComboBox48.Items3"), resources.GetString("ComboBox48.Items4"), resources.GetString("ComboBox48.Items5")})
        Me.ComboBox48.Name = "ComboBox48"
        Me.ToolTip1.SetToolTip(Me.ComboBox48, resources.GetString("ComboBox48.ToolTip"))
        '
        'ComboBox57
        '
        resources.ApplyResources(Me.ComboBox57, "ComboBox57")
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {resources.GetString("ComboBox57.Items"), resources.GetString("ComboBox57.Items1"), resources.GetString("ComboBox57.Items2"), resources.GetString("ComboBox57.Items3"), resources.GetString("ComboBox57.Items4"), resources.GetString("ComboBox57.Items5"), resources.GetString("ComboBox57.Items6"), resources.GetString("ComboBox57.Items7"), resources.GetString("ComboBox57.Items8"), resources.GetString("ComboBox57.Items9"), resources.GetString("ComboBox57.Items10"), resources.GetString("ComboBox57.Items11"), resources.GetString("ComboBox57.Items12"), resources.GetString("ComboBox57.Items13"), resources.GetString("ComboBox57.Items14")})
        Me.ComboBox57.Name = "ComboBox57"
        Me.ToolTip1.SetToolTip(Me.ComboBox57, resources.GetString("ComboBox57.ToolTip"))
        '
        'ComboBox46
        '
        resources.ApplyResources(Me.ComboBox46, "ComboBox46")
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {resources.GetString("ComboBox46.Items"), resources.GetString("ComboBox46.Items1"), resources.GetString("ComboBox46.Items2"), resources.GetString("ComboBox46.Items3"), resources.GetString("ComboBox46.Items4"), resources.GetString("ComboBox46.Items5")})
        Me.ComboBox46.Name = "ComboBox46"
        Me.ToolTip1.SetToolTip(Me.ComboBox46, resources.GetString("ComboBox46.ToolTip"))
        '
        'ComboBox56
        '
        resources.ApplyResources(Me.ComboBox56, "ComboBox56")
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {resources.GetString("ComboBox56.Items"), resources.GetString("ComboBox56.Items1"), resources.GetString("ComboBox56.Items2"), resources.GetString("ComboBox56.Items3"), resources.GetString("ComboBox56.Items4"), resources.GetString("ComboBox56.Items5"), resources.GetString("ComboBox56.Items6"), resources.GetString("ComboBox56.Items7"), resources.GetString("ComboBox56.Items8"), resources.GetString("ComboBox56.Items9"), resources.GetString("ComboBox56.Items10"), resources.GetString("ComboBox56.Items11"), resources.GetString("ComboBox56.Items12"), resources.GetString("ComboBox56.Items13"), resources.GetString("ComboBox56.Items14")})
        Me.ComboBox56.Name = "ComboBox56"
        Me.ToolTip1.SetToolTip(Me.ComboBox56, resources.GetString("ComboBox56.ToolTip"))
        '
        'ComboBox25
        '
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {resources.GetString("ComboBox25.Items"), resources.GetString("ComboBox25.Items1"), resources.GetString("ComboBox25.Items2"), resources.GetString("ComboBox25.Items3"), resources.GetString("ComboBox25.Items4"), resources.GetString("ComboBox25.Items5")})
        Me.ComboBox25.Name = "ComboBox25"
        Me.ToolTip1.SetToolTip(Me.ComboBox25, resources.GetString("ComboBox25.ToolTip"))
        '
        'ComboBox55
        '
        resources.ApplyResources(Me.ComboBox55, "ComboBox55")
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {resources.GetString("ComboBox55.Items"), resources.GetString("ComboBox55.Items1"), resources.GetString("ComboBox55.Items2"), resources.GetString("ComboBox55.Items3"), resources.GetString("ComboBox55.Items4"), resources.GetString("ComboBox55.Items5"), resources.GetString("ComboBox55.Items6"), resources.GetString("ComboBox55.Items7"), resources.GetString("ComboBox55.Items8"), resources.GetString("ComboBox55.Items9"), resources.GetString("ComboBox55.Items10"), resources.GetString("ComboBox55.Items11"), resources.GetString("ComboBox55.Items12"), resources.GetString("ComboBox55.Items13"), resources.GetString("ComboBox55.Items14")})
        Me.ComboBox55.Name = "ComboBox55"
        Me.ToolTip1.SetToolTip(Me.ComboBox55, resources.GetString("ComboBox55.ToolTip"))
        '
        'ComboBox18
        '
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {resources.GetString("ComboBox18.Items"), resources.GetString("ComboBox18.Items1"), resources.GetString("ComboBox18.Items2"), resources.GetString("ComboBox18.Items3"), resources.GetString("ComboBox18.Items4"), resources.GetString("ComboBox18.Items5")})
        Me.ComboBox18.Name = "ComboBox18"
        Me.ToolTip1.SetToolTip(Me.ComboBox18, resources.GetString("ComboBox18.ToolTip"))
        '
        'ComboBox54
        '
        resources.ApplyResources(Me.ComboBox54, "ComboBox54")
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {resources.GetString("ComboBox54.Items"), resources.GetString("ComboBox54.Items1"), resources.GetString("ComboBox54.Items2"), resources.GetString("ComboBox54.Items3"), resources.GetString("ComboBox54.Items4"), resources.GetString("ComboBox54.Items5"), resources.GetString("ComboBox54.Items6"), resources.GetString("ComboBox54.Items7"), resources.GetString("ComboBox54.Items8"), resources.GetString("ComboBox54.Items9"), resources.GetString("ComboBox54.Items10"), resources.GetString("ComboBox54.Items11"), resources.GetString("ComboBox54.Items12"), resources.GetString("ComboBox54.Items13"), resources.GetString("ComboBox54.Items14")})
        Me.ComboBox54.Name = "ComboBox54"
        Me.ToolTip1.SetToolTip(Me.ComboBox54, resources.GetString("ComboBox54.ToolTip"))
        '
        'ComboBox17
        '
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {resources.GetString("ComboBox17.Items"), resources.GetString("ComboBox17.Items1"), resources.GetString("ComboBox17.Items2"), resources.GetString("ComboBox17.Items3"), resources.GetString("ComboBox17.Items4"), resources.GetString("ComboBox17.Items5")})
        Me.ComboBox17.Name = "ComboBox17"
        Me.ToolTip1.SetToolTip(Me.ComboBox17, resources.GetString("ComboBox17.ToolTip"))
        '
        'ComboBox53
        '
        resources.ApplyResources(Me.ComboBox53, "ComboBox53")
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Items.AddRange(New Object() {resources.GetString("ComboBox53.Items"), resources.GetString("ComboBox53.Items1"), resources.GetString("ComboBox53.Items2"), resources.GetString("ComboBox53.Items3"), resources.GetString("ComboBox53.Items4"), resources.GetString("ComboBox53.Items5"), resources.GetString("ComboBox53.Items6"), resources.GetString("ComboBox53.Items7"), resources.GetString("ComboBox53.Items8"), resources.GetString("ComboBox53.Items9"), resources.GetString("ComboBox53.Items10"), resources.GetString("ComboBox53.Items11"), resources.GetString("ComboBox53.Items12"), resources.GetString("ComboBox53.Items13"), resources.GetString("ComboBox53.Items14")})
        Me.ComboBox53.Name = "ComboBox53"
        Me.ToolTip1.SetToolTip(Me.ComboBox53, resources.GetString("ComboBox53.ToolTip"))
        '
        'ComboBox16
        '
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items"), resources.GetString("ComboBox16.Items1"), resources.GetString("ComboBox16.Items2"), resources.GetString("ComboBox16.Items3"), resources.GetString("ComboBox16.Items4"), resources.GetString("ComboBox16.Items5")})
        Me.ComboBox16.Name = "ComboBox16"
        Me.ToolTip1.SetToolTip(Me.ComboBox16, resources.GetString("ComboBox16.ToolTip"))
        '
        'ComboBox52
        '
        resources.ApplyResources(Me.ComboBox52, "ComboBox52")
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {resources.GetString("ComboBox52.Items"), resources.GetString("ComboBox52.Items1"), resources.GetString("ComboBox52.Items2"), resources.GetString("ComboBox52.Items3"), resources.GetString("ComboBox52.Items4"), resources.GetString("ComboBox52.Items5"), resources.GetString("ComboBox52.Items6"), resources.GetString("ComboBox52.Items7"), resources.GetString("ComboBox52.Items8"), resources.GetString("ComboBox52.Items9"), resources.GetString("ComboBox52.Items10"), resources.GetString("ComboBox52.Items11"), resources.GetString("ComboBox52.Items12"), resources.GetString("ComboBox52.Items13"), resources.GetString("ComboBox52.Items14")})
        Me.ComboBox52.Name = "ComboBox52"
        Me.ToolTip1.SetToolTip(Me.ComboBox52, resources.GetString("ComboBox52.ToolTip"))
        '
        'ComboBox15
        '
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {resources.GetString("ComboBox15.Items"), resources.GetString("ComboBox15.Items1"), resources.GetString("ComboBox15.Items2"), resources.GetString("ComboBox15.Items3"), resources.GetString("ComboBox15.Items4"), resources.GetString("ComboBox15.Items5")})
        Me.ComboBox15.Name = "ComboBox15"
        Me.ToolTip1.SetToolTip(Me.ComboBox15, resources.GetString("ComboBox15.ToolTip"))
        '
        'ComboBox51
        '
        resources.ApplyResources(Me.ComboBox51, "ComboBox51")
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {resources.GetString("ComboBox51.Items"), resources.GetString("ComboBox51.Items1"), resources.GetString("ComboBox51.Items2"), resources.GetString("ComboBox51.Items3"), resources.GetString("ComboBox51.Items4"), resources.GetString("ComboBox51.Items5"), resources.GetString("ComboBox51.Items6"), resources.GetString("ComboBox51.Items7"), resources.GetString("ComboBox51.Items8"), resources.GetString("ComboBox51.Items9"), resources.GetString("ComboBox51.Items10"), resources.GetString("ComboBox51.Items11"), resources.GetString("ComboBox51.Items12"), resources.GetString("ComboBox51.Items13"), resources.GetString("ComboBox51.Items14")})
        Me.ComboBox51.Name = "ComboBox51"
        Me.ToolTip1.SetToolTip(Me.ComboBox51, resources.GetString("ComboBox51.ToolTip"))
        '
        'ComboBox12
        '
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {resources.GetString("ComboBox12.Items"), resources.GetString("ComboBox12.Items1"), resources.GetString("ComboBox12.Items2"), resources.GetString("ComboBox12.Items3"), resources.GetString("ComboBox12.Items4"), resources.GetString("ComboBox12.Items5")})
        Me.ComboBox12.Name = "ComboBox12"
        Me.ToolTip1.SetToolTip(Me.ComboBox12, resources.GetString("ComboBox12.ToolTip"))
        '
        'RDP
        '
        resources.ApplyResources(Me.RDP, "RDP")
        Me.RDP.Controls.Add(Me.Edit_Linux_RDP)
        Me.RDP.Controls.Add(Me.RemoveRDP)
        Me.RDP.Controls.Add(Me.AddRDP)
        Me.RDP.Controls.Add(Me.ListView2)
        Me.RDP.Name = "RDP"
        Me.ToolTip1.SetToolTip(Me.RDP, resources.GetString("RDP.ToolTip"))
        Me.RDP.UseVisualStyleBackColor = True
        '
        'Edit_Linux_RDP
        '
        resources.ApplyResources(Me.Edit_Linux_RDP, "Edit_Linux_RDP")
        Me.Edit_Linux_RDP.Name = "Edit_Linux_RDP"
        Me.ToolTip1.SetToolTip(Me.Edit_Linux_RDP, resources.GetString("Edit_Linux_RDP.ToolTip"))
        Me.Edit_Linux_RDP.UseVisualStyleBackColor = True
        '
        'RemoveRDP
        '
        resources.ApplyResources(Me.RemoveRDP, "RemoveRDP")
        Me.RemoveRDP.Name = "RemoveRDP"
        Me.ToolTip1.SetToolTip(Me.RemoveRDP, resources.GetString("RemoveRDP.ToolTip"))
        Me.RemoveRDP.UseVisualStyleBackColor = True
        '
        'AddRDP
        '
        resources.ApplyResources(Me.AddRDP, "AddRDP")
        Me.AddRDP.Name = "AddRDP"
        Me.ToolTip1.SetToolTip(Me.AddRDP, resources.GetString("AddRDP.ToolTip"))
        Me.AddRDP.UseVisualStyleBackColor = True
        '
        'ListView2
        '
        resources.ApplyResources(Me.ListView2, "ListView2")
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListView2.FullRowSelect = True
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ToolTip1.SetToolTip(Me.ListView2, resources.GetString("ListView2.ToolTip"))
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
        resources.ApplyResources(Me.Firefox, "Firefox")
        Me.Firefox.Controls.Add(Me.Edit_Linux_Firefox)
        Me.Firefox.Controls.Add(Me.RemoveFF)
        Me.Firefox.Controls.Add(Me.AddFF)
        Me.Firefox.Controls.Add(Me.ListView3)
        Me.Firefox.Controls.Add(Me.TextBox7)
        Me.Firefox.Controls.Add(Me.Label357)
        Me.Firefox.Name = "Firefox"
        Me.ToolTip1.SetToolTip(Me.Firefox, resources.GetString("Firefox.ToolTip"))
        Me.Firefox.UseVisualStyleBackColor = True
        '
        'Edit_Linux_Firefox
        '
        resources.ApplyResources(Me.Edit_Linux_Firefox, "Edit_Linux_Firefox")
        Me.Edit_Linux_Firefox.Name = "Edit_Linux_Firefox"
        Me.ToolTip1.SetToolTip(Me.Edit_Linux_Firefox, resources.GetString("Edit_Linux_Firefox.ToolTip"))
        Me.Edit_Linux_Firefox.UseVisualStyleBackColor = True
        '
        'RemoveFF
        '
        resources.ApplyResources(Me.RemoveFF, "RemoveFF")
        Me.RemoveFF.Name = "RemoveFF"
        Me.ToolTip1.SetToolTip(Me.RemoveFF, resources.GetString("RemoveFF.ToolTip"))
        Me.RemoveFF.UseVisualStyleBackColor = True
        '
        'AddFF
        '
        resources.ApplyResources(Me.AddFF, "AddFF")
        Me.AddFF.Name = "AddFF"
        Me.ToolTip1.SetToolTip(Me.AddFF, resources.GetString("AddFF.ToolTip"))
        Me.AddFF.UseVisualStyleBackColor = True
        '
        'ListView3
        '
        resources.ApplyResources(Me.ListView3, "ListView3")
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.ListView3.FullRowSelect = True
        Me.ListView3.MultiSelect = False
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ToolTip1.SetToolTip(Me.ListView3, resources.GetString("ListView3.ToolTip"))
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
        Me.ToolTip1.SetToolTip(Me.TextBox7, resources.GetString("TextBox7.ToolTip"))
        '
        'Label357
        '
        resources.ApplyResources(Me.Label357, "Label357")
        Me.Label357.Name = "Label357"
        Me.ToolTip1.SetToolTip(Me.Label357, resources.GetString("Label357.ToolTip"))
        '
        'Terminal_Emulation
        '
        resources.ApplyResources(Me.Terminal_Emulation, "Terminal_Emulation")
        Me.Terminal_Emulation.Controls.Add(Me.Edit_Linux_TEC)
        Me.Terminal_Emulation.Controls.Add(Me.RemoveTEC)
        Me.Terminal_Emulation.Controls.Add(Me.AddTEC)
        Me.Terminal_Emulation.Controls.Add(Me.ListView4)
        Me.Terminal_Emulation.Name = "Terminal_Emulation"
        Me.ToolTip1.SetToolTip(Me.Terminal_Emulation, resources.GetString("Terminal_Emulation.ToolTip"))
        Me.Terminal_Emulation.UseVisualStyleBackColor = True
        '
        'Edit_Linux_TEC
        '
        resources.ApplyResources(Me.Edit_Linux_TEC, "Edit_Linux_TEC")
        Me.Edit_Linux_TEC.Name = "Edit_Linux_TEC"
        Me.ToolTip1.SetToolTip(Me.Edit_Linux_TEC, resources.GetString("Edit_Linux_TEC.ToolTip"))
        Me.Edit_Linux_TEC.UseVisualStyleBackColor = True
        '
        'RemoveTEC
        '
        resources.ApplyResources(Me.RemoveTEC, "RemoveTEC")
        Me.RemoveTEC.Name = "RemoveTEC"
        Me.ToolTip1.SetToolTip(Me.RemoveTEC, resources.GetString("RemoveTEC.ToolTip"))
        Me.RemoveTEC.UseVisualStyleBackColor = True
        '
        'AddTEC
        '
        resources.ApplyResources(Me.AddTEC, "AddTEC")
        Me.AddTEC.Name = "AddTEC"
        Me.ToolTip1.SetToolTip(Me.AddTEC, resources.GetString("AddTEC.ToolTip"))
        Me.AddTEC.UseVisualStyleBackColor = True
        '
        'ListView4
        '
        resources.ApplyResources(Me.ListView4, "ListView4")
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.ListView4.FullRowSelect = True
        Me.ListView4.MultiSelect = False
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ToolTip1.SetToolTip(Me.ListView4, resources.GetString("ListView4.ToolTip"))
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
        resources.ApplyResources(Me.SSH, "SSH")
        Me.SSH.Controls.Add(Me.Edit_Linux_SSH)
        Me.SSH.Controls.Add(Me.RemoveSSH)
        Me.SSH.Controls.Add(Me.AddSSH)
        Me.SSH.Controls.Add(Me.ListView5)
        Me.SSH.Name = "SSH"
        Me.ToolTip1.SetToolTip(Me.SSH, resources.GetString("SSH.ToolTip"))
        Me.SSH.UseVisualStyleBackColor = True
        '
        'Edit_Linux_SSH
        '
        resources.ApplyResources(Me.Edit_Linux_SSH, "Edit_Linux_SSH")
        Me.Edit_Linux_SSH.Name = "Edit_Linux_SSH"
        Me.ToolTip1.SetToolTip(Me.Edit_Linux_SSH, resources.GetString("Edit_Linux_SSH.ToolTip"))
        Me.Edit_Linux_SSH.UseVisualStyleBackColor = True
        '
        'RemoveSSH
        '
        resources.ApplyResources(Me.RemoveSSH, "RemoveSSH")
        Me.RemoveSSH.Name = "RemoveSSH"
        Me.ToolTip1.SetToolTip(Me.RemoveSSH, resources.GetString("RemoveSSH.ToolTip"))
        Me.RemoveSSH.UseVisualStyleBackColor = True
        '
        'AddSSH
        '
        resources.ApplyResources(Me.AddSSH, "AddSSH")
        Me.AddSSH.Name = "AddSSH"
        Me.ToolTip1.SetToolTip(Me.AddSSH, resources.GetString("AddSSH.ToolTip"))
        Me.AddSSH.UseVisualStyleBackColor = True
        '
        'ListView5
        '
        resources.ApplyResources(Me.ListView5, "ListView5")
        Me.ListView5.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18})
        Me.ListView5.FullRowSelect = True
        Me.ListView5.MultiSelect = False
        Me.ListView5.Name = "ListView5"
        Me.ListView5.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ToolTip1.SetToolTip(Me.ListView5, resources.GetString("ListView5.ToolTip"))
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
        'XDMCP
        '
        resources.ApplyResources(Me.XDMCP, "XDMCP")
        Me.XDMCP.Controls.Add(Me.Edit_Linux_XDMCP)
        Me.XDMCP.Controls.Add(Me.RemoveXDMCP)
        Me.XDMCP.Controls.Add(Me.AddXDMCP)
        Me.XDMCP.Controls.Add(Me.ListView6)
        Me.XDMCP.Name = "XDMCP"
        Me.ToolTip1.SetToolTip(Me.XDMCP, resources.GetString("XDMCP.ToolTip"))
        Me.XDMCP.UseVisualStyleBackColor = True
        '
        'Edit_Linux_XDMCP
        '
        resources.ApplyResources(Me.Edit_Linux_XDMCP, "Edit_Linux_XDMCP")
        Me.Edit_Linux_XDMCP.Name = "Edit_Linux_XDMCP"
        Me.ToolTip1.SetToolTip(Me.Edit_Linux_XDMCP, resources.GetString("Edit_Linux_XDMCP.ToolTip"))
        Me.Edit_Linux_XDMCP.UseVisualStyleBackColor = True
        '
        'RemoveXDMCP
        '
        resources.ApplyResources(Me.RemoveXDMCP, "RemoveXDMCP")
        Me.RemoveXDMCP.Name = "RemoveXDMCP"
        Me.ToolTip1.SetToolTip(Me.RemoveXDMCP, resources.GetString("RemoveXDMCP.ToolTip"))
        Me.RemoveXDMCP.UseVisualStyleBackColor = True
        '
        'AddXDMCP
        '
        resources.ApplyResources(Me.AddXDMCP, "AddXDMCP")
        Me.AddXDMCP.Name = "AddXDMCP"
        Me.ToolTip1.SetToolTip(Me.AddXDMCP, resources.GetString("AddXDMCP.ToolTip"))
        Me.AddXDMCP.UseVisualStyleBackColor = True
        '
        'ListView6
        '
        resources.ApplyResources(Me.ListView6, "ListView6")
        Me.ListView6.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21})
        Me.ListView6.FullRowSelect = True
        Me.ListView6.MultiSelect = False
        Me.ListView6.Name = "ListView6"
        Me.ListView6.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ToolTip1.SetToolTip(Me.ListView6, resources.GetString("ListView6.ToolTip"))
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
        'VNCViewer
        '
        resources.ApplyResources(Me.VNCViewer, "VNCViewer")
        Me.VNCViewer.Controls.Add(Me.Edit_Linux_VNC)
        Me.VNCViewer.Controls.Add(Me.RemoveVNC)
        Me.VNCViewer.Controls.Add(Me.AddVNC)
        Me.VNCViewer.Controls.Add(Me.ListView7)
        Me.VNCViewer.Name = "VNCViewer"
        Me.ToolTip1.SetToolTip(Me.VNCViewer, resources.GetString("VNCViewer.ToolTip"))
        Me.VNCViewer.UseVisualStyleBackColor = True
        '
        'Edit_Linux_VNC
        '
        resources.ApplyResources(Me.Edit_Linux_VNC, "Edit_Linux_VNC")
        Me.Edit_Linux_VNC.Name = "Edit_Linux_VNC"
        Me.ToolTip1.SetToolTip(Me.Edit_Linux_VNC, resources.GetString("Edit_Linux_VNC.ToolTip"))
        Me.Edit_Linux_VNC.UseVisualStyleBackColor = True
        '
        'RemoveVNC
        '
        resources.ApplyResources(Me.RemoveVNC, "RemoveVNC")
        Me.RemoveVNC.Name = "RemoveVNC"
        Me.ToolTip1.SetToolTip(Me.RemoveVNC, resources.GetString("RemoveVNC.ToolTip"))
        Me.RemoveVNC.UseVisualStyleBackColor = True
        '
        'AddVNC
        '
        resources.ApplyResources(Me.AddVNC, "AddVNC")
        Me.AddVNC.Name = "AddVNC"
        Me.ToolTip1.SetToolTip(Me.AddVNC, resources.GetString("AddVNC.ToolTip"))
        Me.AddVNC.UseVisualStyleBackColor = True
        '
        'ListView7
        '
        resources.ApplyResources(Me.ListView7, "ListView7")
        Me.ListView7.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24})
        Me.ListView7.FullRowSelect = True
        Me.ListView7.MultiSelect = False
        Me.ListView7.Name = "ListView7"
        Me.ListView7.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ToolTip1.SetToolTip(Me.ListView7, resources.GetString("ListView7.ToolTip"))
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
        'NoMachine
        '
        resources.ApplyResources(Me.NoMachine, "NoMachine")
        Me.NoMachine.Controls.Add(Me.Button1)
        Me.NoMachine.Controls.Add(Me.Button3)
        Me.NoMachine.Controls.Add(Me.Button4)
        Me.NoMachine.Controls.Add(Me.ListView8)
        Me.NoMachine.Name = "NoMachine"
        Me.ToolTip1.SetToolTip(Me.NoMachine, resources.GetString("NoMachine.ToolTip"))
        Me.NoMachine.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.ToolTip1.SetToolTip(Me.Button3, resources.GetString("Button3.ToolTip"))
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.ToolTip1.SetToolTip(Me.Button4, resources.GetString("Button4.ToolTip"))
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ListView8
        '
        resources.ApplyResources(Me.ListView8, "ListView8")
        Me.ListView8.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27})
        Me.ListView8.FullRowSelect = True
        Me.ListView8.MultiSelect = False
        Me.ListView8.Name = "ListView8"
        Me.ListView8.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ToolTip1.SetToolTip(Me.ListView8, resources.GetString("ListView8.ToolTip"))
        Me.ListView8.UseCompatibleStateImageBehavior = False
        Me.ListView8.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader25
        '
        resources.ApplyResources(Me.ColumnHeader25, "ColumnHeader25")
        '
        'ColumnHeader26
        '
        resources.ApplyResources(Me.ColumnHeader26, "ColumnHeader26")
        '
        'ColumnHeader27
        '
        resources.ApplyResources(Me.ColumnHeader27, "ColumnHeader27")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.Name = "Label88"
        Me.ToolTip1.SetToolTip(Me.Label88, resources.GetString("Label88.ToolTip"))
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.Name = "Label89"
        Me.ToolTip1.SetToolTip(Me.Label89, resources.GetString("Label89.ToolTip"))
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.Name = "Label90"
        Me.ToolTip1.SetToolTip(Me.Label90, resources.GetString("Label90.ToolTip"))
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.Name = "Label91"
        Me.ToolTip1.SetToolTip(Me.Label91, resources.GetString("Label91.ToolTip"))
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.Name = "Label92"
        Me.ToolTip1.SetToolTip(Me.Label92, resources.GetString("Label92.ToolTip"))
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.Name = "Label112"
        Me.ToolTip1.SetToolTip(Me.Label112, resources.GetString("Label112.ToolTip"))
        '
        'Label277
        '
        resources.ApplyResources(Me.Label277, "Label277")
        Me.Label277.Name = "Label277"
        Me.ToolTip1.SetToolTip(Me.Label277, resources.GetString("Label277.ToolTip"))
        '
        'Label365
        '
        resources.ApplyResources(Me.Label365, "Label365")
        Me.Label365.Name = "Label365"
        Me.ToolTip1.SetToolTip(Me.Label365, resources.GetString("Label365.ToolTip"))
        '
        'Label366
        '
        resources.ApplyResources(Me.Label366, "Label366")
        Me.Label366.Name = "Label366"
        Me.ToolTip1.SetToolTip(Me.Label366, resources.GetString("Label366.ToolTip"))
        '
        'Label367
        '
        resources.ApplyResources(Me.Label367, "Label367")
        Me.Label367.Name = "Label367"
        Me.ToolTip1.SetToolTip(Me.Label367, resources.GetString("Label367.ToolTip"))
        '
        'Label368
        '
        resources.ApplyResources(Me.Label368, "Label368")
        Me.Label368.Name = "Label368"
        Me.ToolTip1.SetToolTip(Me.Label368, resources.GetString("Label368.ToolTip"))
        '
        'Label369
        '
        resources.ApplyResources(Me.Label369, "Label369")
        Me.Label369.Name = "Label369"
        Me.ToolTip1.SetToolTip(Me.Label369, resources.GetString("Label369.ToolTip"))
        '
        'Label372
        '
        resources.ApplyResources(Me.Label372, "Label372")
        Me.Label372.Name = "Label372"
        Me.ToolTip1.SetToolTip(Me.Label372, resources.GetString("Label372.ToolTip"))
        '
        'Label373
        '
        resources.ApplyResources(Me.Label373, "Label373")
        Me.Label373.Name = "Label373"
        Me.ToolTip1.SetToolTip(Me.Label373, resources.GetString("Label373.ToolTip"))
        '
        'Label375
        '
        resources.ApplyResources(Me.Label375, "Label375")
        Me.Label375.Name = "Label375"
        Me.ToolTip1.SetToolTip(Me.Label375, resources.GetString("Label375.ToolTip"))
        '
        'Label376
        '
        resources.ApplyResources(Me.Label376, "Label376")
        Me.Label376.Name = "Label376"
        Me.ToolTip1.SetToolTip(Me.Label376, resources.GetString("Label376.ToolTip"))
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        Me.ToolTip1.SetToolTip(Me.Label29, resources.GetString("Label29.ToolTip"))
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.Name = "Label101"
        Me.ToolTip1.SetToolTip(Me.Label101, resources.GetString("Label101.ToolTip"))
        '
        'TabPage32
        '
        resources.ApplyResources(Me.TabPage32, "TabPage32")
        Me.TabPage32.Controls.Add(Me.CheckBox31)
        Me.TabPage32.Controls.Add(Me.TextBox12)
        Me.TabPage32.Controls.Add(Me.TextBox30)
        Me.TabPage32.Controls.Add(Me.ComboBox31)
        Me.TabPage32.Controls.Add(Me.CheckBox137)
        Me.TabPage32.Controls.Add(Me.Label88)
        Me.TabPage32.Controls.Add(Me.Label89)
        Me.TabPage32.Controls.Add(Me.Label90)
        Me.TabPage32.Controls.Add(Me.Label91)
        Me.TabPage32.Controls.Add(Me.Label92)
        Me.TabPage32.Name = "TabPage32"
        Me.ToolTip1.SetToolTip(Me.TabPage32, resources.GetString("TabPage32.ToolTip"))
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.Name = "CheckBox31"
        Me.ToolTip1.SetToolTip(Me.CheckBox31, resources.GetString("CheckBox31.ToolTip"))
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        Me.ToolTip1.SetToolTip(Me.TextBox12, resources.GetString("TextBox12.ToolTip"))
        '
        'TextBox30
        '
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.TextBox30.Name = "TextBox30"
        Me.ToolTip1.SetToolTip(Me.TextBox30, resources.GetString("TextBox30.ToolTip"))
        '
        'ComboBox31
        '
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {resources.GetString("ComboBox31.Items"), resources.GetString("ComboBox31.Items1"), resources.GetString("ComboBox31.Items2"), resources.GetString("ComboBox31.Items3")})
        Me.ComboBox31.Name = "ComboBox31"
        Me.ToolTip1.SetToolTip(Me.ComboBox31, resources.GetString("ComboBox31.ToolTip"))
        '
        'CheckBox137
        '
        resources.ApplyResources(Me.CheckBox137, "CheckBox137")
        Me.CheckBox137.Name = "CheckBox137"
        Me.ToolTip1.SetToolTip(Me.CheckBox137, resources.GetString("CheckBox137.ToolTip"))
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'TabPage33
        '
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.Controls.Add(Me.TextBox33)
        Me.TabPage33.Controls.Add(Me.TextBox34)
        Me.TabPage33.Controls.Add(Me.TextBox153)
        Me.TabPage33.Controls.Add(Me.ComboBox40)
        Me.TabPage33.Controls.Add(Me.CheckBox138)
        Me.TabPage33.Controls.Add(Me.Label112)
        Me.TabPage33.Controls.Add(Me.Label277)
        Me.TabPage33.Controls.Add(Me.Label278)
        Me.TabPage33.Controls.Add(Me.Label364)
        Me.TabPage33.Controls.Add(Me.Label365)
        Me.TabPage33.Name = "TabPage33"
        Me.ToolTip1.SetToolTip(Me.TabPage33, resources.GetString("TabPage33.ToolTip"))
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'TextBox33
        '
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.TextBox33.Name = "TextBox33"
        Me.ToolTip1.SetToolTip(Me.TextBox33, resources.GetString("TextBox33.ToolTip"))
        '
        'TextBox34
        '
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        Me.TextBox34.Name = "TextBox34"
        Me.ToolTip1.SetToolTip(Me.TextBox34, resources.GetString("TextBox34.ToolTip"))
        '
        'TextBox153
        '
        resources.ApplyResources(Me.TextBox153, "TextBox153")
        Me.TextBox153.Name = "TextBox153"
        Me.ToolTip1.SetToolTip(Me.TextBox153, resources.GetString("TextBox153.ToolTip"))
        '
        'ComboBox40
        '
        resources.ApplyResources(Me.ComboBox40, "ComboBox40")
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {resources.GetString("ComboBox40.Items"), resources.GetString("ComboBox40.Items1"), resources.GetString("ComboBox40.Items2"), resources.GetString("ComboBox40.Items3")})
        Me.ComboBox40.Name = "ComboBox40"
        Me.ToolTip1.SetToolTip(Me.ComboBox40, resources.GetString("ComboBox40.ToolTip"))
        '
        'CheckBox138
        '
        resources.ApplyResources(Me.CheckBox138, "CheckBox138")
        Me.CheckBox138.Name = "CheckBox138"
        Me.ToolTip1.SetToolTip(Me.CheckBox138, resources.GetString("CheckBox138.ToolTip"))
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'Label278
        '
        resources.ApplyResources(Me.Label278, "Label278")
        Me.Label278.Name = "Label278"
        Me.ToolTip1.SetToolTip(Me.Label278, resources.GetString("Label278.ToolTip"))
        '
        'Label364
        '
        resources.ApplyResources(Me.Label364, "Label364")
        Me.Label364.Name = "Label364"
        Me.ToolTip1.SetToolTip(Me.Label364, resources.GetString("Label364.ToolTip"))
        '
        'SMB
        '
        resources.ApplyResources(Me.SMB, "SMB")
        Me.SMB.Controls.Add(Me.TextBox155)
        Me.SMB.Controls.Add(Me.TextBox154)
        Me.SMB.Controls.Add(Me.TextBox170)
        Me.SMB.Controls.Add(Me.Label366)
        Me.SMB.Controls.Add(Me.Label367)
        Me.SMB.Controls.Add(Me.Label368)
        Me.SMB.Controls.Add(Me.TextBox171)
        Me.SMB.Controls.Add(Me.Label369)
        Me.SMB.Controls.Add(Me.TextBox172)
        Me.SMB.Controls.Add(Me.TextBox173)
        Me.SMB.Controls.Add(Me.ComboBox75)
        Me.SMB.Controls.Add(Me.CheckBox139)
        Me.SMB.Controls.Add(Me.Label370)
        Me.SMB.Controls.Add(Me.Label371)
    End Sub

End Class
