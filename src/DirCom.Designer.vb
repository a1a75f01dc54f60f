<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DirCom
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DirCom))
        Me.SendBtn = New System.Windows.Forms.Button
        Me.ExitBtn = New System.Windows.Forms.Button
        Me.BackBtn = New System.Windows.Forms.Button
        Me.Btn_WTOS_Reboot = New System.Windows.Forms.RadioButton
        Me.Btn_WTOS_Refresh = New System.Windows.Forms.RadioButton
        Me.Btn_WTOS_find = New System.Windows.Forms.RadioButton
        Me.Btn_WTOS_Rename = New System.Windows.Forms.RadioButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_LX_Reboot = New System.Windows.Forms.RadioButton
        Me.Btn_LX_Refresh = New System.Windows.Forms.RadioButton
        Me.Btn_LX_Find = New System.Windows.Forms.RadioButton
        Me.Btn_LX_Change = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.WTOS_WDM_refresh = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.WTOS_WDM_find = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.WTOS_new = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.WTOS_MAC = New System.Windows.Forms.TextBox
        Me.Btn_WTOS_WOL = New System.Windows.Forms.RadioButton
        Me.Btn_WTOS_Shutdown = New System.Windows.Forms.RadioButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.WTOS = New System.Windows.Forms.TabPage
        Me.LX = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.LX_MAC = New System.Windows.Forms.TextBox
        Me.Btn_LX_WOL = New System.Windows.Forms.RadioButton
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Btn_LX_Execute = New System.Windows.Forms.RadioButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Btn_LX_Shutdown = New System.Windows.Forms.RadioButton
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.start_URI = New System.Windows.Forms.TextBox
        Me.start_Port = New System.Windows.Forms.TextBox
        Me.end_URI = New System.Windows.Forms.TextBox
        Me.end_Port = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.WTOS.SuspendLayout()
        Me.LX.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SendBtn
        '
        resources.ApplyResources(Me.SendBtn, "SendBtn")
        Me.SendBtn.Name = "SendBtn"
        Me.ToolTip1.SetToolTip(Me.SendBtn, resources.GetString("SendBtn.ToolTip"))
        Me.SendBtn.UseVisualStyleBackColor = True
        '
        'ExitBtn
        '
        resources.ApplyResources(Me.ExitBtn, "ExitBtn")
        Me.ExitBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ExitBtn.Name = "ExitBtn"
        Me.ToolTip1.SetToolTip(Me.ExitBtn, resources.GetString("ExitBtn.ToolTip"))
        Me.ExitBtn.UseVisualStyleBackColor = True
        '
        'BackBtn
        '
        resources.ApplyResources(Me.BackBtn, "BackBtn")
        Me.BackBtn.Name = "BackBtn"
        Me.ToolTip1.SetToolTip(Me.BackBtn, resources.GetString("BackBtn.ToolTip"))
        Me.BackBtn.UseVisualStyleBackColor = True
        '
        'Btn_WTOS_Reboot
        '
        resources.ApplyResources(Me.Btn_WTOS_Reboot, "Btn_WTOS_Reboot")
        Me.Btn_WTOS_Reboot.Name = "Btn_WTOS_Reboot"
        Me.Btn_WTOS_Reboot.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_WTOS_Reboot, resources.GetString("Btn_WTOS_Reboot.ToolTip"))
        Me.Btn_WTOS_Reboot.UseVisualStyleBackColor = True
        '
        'Btn_WTOS_Refresh
        '
        resources.ApplyResources(Me.Btn_WTOS_Refresh, "Btn_WTOS_Refresh")
        Me.Btn_WTOS_Refresh.Name = "Btn_WTOS_Refresh"
        Me.Btn_WTOS_Refresh.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_WTOS_Refresh, resources.GetString("Btn_WTOS_Refresh.ToolTip"))
        Me.Btn_WTOS_Refresh.UseVisualStyleBackColor = True
        '
        'Btn_WTOS_find
        '
        resources.ApplyResources(Me.Btn_WTOS_find, "Btn_WTOS_find")
        Me.Btn_WTOS_find.Name = "Btn_WTOS_find"
        Me.Btn_WTOS_find.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_WTOS_find, resources.GetString("Btn_WTOS_find.ToolTip"))
        Me.Btn_WTOS_find.UseVisualStyleBackColor = True
        '
        'Btn_WTOS_Rename
        '
        resources.ApplyResources(Me.Btn_WTOS_Rename, "Btn_WTOS_Rename")
        Me.Btn_WTOS_Rename.Name = "Btn_WTOS_Rename"
        Me.Btn_WTOS_Rename.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_WTOS_Rename, resources.GetString("Btn_WTOS_Rename.ToolTip"))
        Me.Btn_WTOS_Rename.UseVisualStyleBackColor = True
        '
        'Btn_LX_Reboot
        '
        resources.ApplyResources(Me.Btn_LX_Reboot, "Btn_LX_Reboot")
        Me.Btn_LX_Reboot.Name = "Btn_LX_Reboot"
        Me.Btn_LX_Reboot.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_LX_Reboot, resources.GetString("Btn_LX_Reboot.ToolTip"))
        Me.Btn_LX_Reboot.UseVisualStyleBackColor = True
        '
        'Btn_LX_Refresh
        '
        resources.ApplyResources(Me.Btn_LX_Refresh, "Btn_LX_Refresh")
        Me.Btn_LX_Refresh.Name = "Btn_LX_Refresh"
        Me.Btn_LX_Refresh.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_LX_Refresh, resources.GetString("Btn_LX_Refresh.ToolTip"))
        Me.Btn_LX_Refresh.UseVisualStyleBackColor = True
        '
        'Btn_LX_Find
        '
        resources.ApplyResources(Me.Btn_LX_Find, "Btn_LX_Find")
        Me.Btn_LX_Find.Name = "Btn_LX_Find"
        Me.Btn_LX_Find.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_LX_Find, resources.GetString("Btn_LX_Find.ToolTip"))
        Me.Btn_LX_Find.UseVisualStyleBackColor = True
        '
        'Btn_LX_Change
        '
        resources.ApplyResources(Me.Btn_LX_Change, "Btn_LX_Change")
        Me.Btn_LX_Change.Name = "Btn_LX_Change"
        Me.Btn_LX_Change.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_LX_Change, resources.GetString("Btn_LX_Change.ToolTip"))
        Me.Btn_LX_Change.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'WTOS_WDM_refresh
        '
        resources.ApplyResources(Me.WTOS_WDM_refresh, "WTOS_WDM_refresh")
        Me.WTOS_WDM_refresh.Name = "WTOS_WDM_refresh"
        Me.ToolTip1.SetToolTip(Me.WTOS_WDM_refresh, resources.GetString("WTOS_WDM_refresh.ToolTip"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'WTOS_WDM_find
        '
        resources.ApplyResources(Me.WTOS_WDM_find, "WTOS_WDM_find")
        Me.WTOS_WDM_find.Name = "WTOS_WDM_find"
        Me.ToolTip1.SetToolTip(Me.WTOS_WDM_find, resources.GetString("WTOS_WDM_find.ToolTip"))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'WTOS_new
        '
        resources.ApplyResources(Me.WTOS_new, "WTOS_new")
        Me.WTOS_new.Name = "WTOS_new"
        Me.ToolTip1.SetToolTip(Me.WTOS_new, resources.GetString("WTOS_new.ToolTip"))
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.WTOS_MAC)
        Me.GroupBox1.Controls.Add(Me.Btn_WTOS_WOL)
        Me.GroupBox1.Controls.Add(Me.Btn_WTOS_Shutdown)
        Me.GroupBox1.Controls.Add(Me.Btn_WTOS_Reboot)
        Me.GroupBox1.Controls.Add(Me.Btn_WTOS_Refresh)
        Me.GroupBox1.Controls.Add(Me.Btn_WTOS_find)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Btn_WTOS_Rename)
        Me.GroupBox1.Controls.Add(Me.WTOS_WDM_refresh)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.WTOS_new)
        Me.GroupBox1.Controls.Add(Me.WTOS_WDM_find)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'WTOS_MAC
        '
        resources.ApplyResources(Me.WTOS_MAC, "WTOS_MAC")
        Me.WTOS_MAC.Name = "WTOS_MAC"
        Me.ToolTip1.SetToolTip(Me.WTOS_MAC, resources.GetString("WTOS_MAC.ToolTip"))
        '
        'Btn_WTOS_WOL
        '
        resources.ApplyResources(Me.Btn_WTOS_WOL, "Btn_WTOS_WOL")
        Me.Btn_WTOS_WOL.Name = "Btn_WTOS_WOL"
        Me.Btn_WTOS_WOL.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_WTOS_WOL, resources.GetString("Btn_WTOS_WOL.ToolTip"))
        Me.Btn_WTOS_WOL.UseVisualStyleBackColor = True
        '
        'Btn_WTOS_Shutdown
        '
        resources.ApplyResources(Me.Btn_WTOS_Shutdown, "Btn_WTOS_Shutdown")
        Me.Btn_WTOS_Shutdown.Name = "Btn_WTOS_Shutdown"
        Me.Btn_WTOS_Shutdown.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_WTOS_Shutdown, resources.GetString("Btn_WTOS_Shutdown.ToolTip"))
        Me.Btn_WTOS_Shutdown.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.WTOS)
        Me.TabControl1.Controls.Add(Me.LX)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        '
        'WTOS
        '
        resources.ApplyResources(Me.WTOS, "WTOS")
        Me.WTOS.Controls.Add(Me.GroupBox1)
        Me.WTOS.Name = "WTOS"
        Me.ToolTip1.SetToolTip(Me.WTOS, resources.GetString("WTOS.ToolTip"))
        Me.WTOS.UseVisualStyleBackColor = True
        '
        'LX
        '
        resources.ApplyResources(Me.LX, "LX")
        Me.LX.Controls.Add(Me.GroupBox3)
        Me.LX.Name = "LX"
        Me.ToolTip1.SetToolTip(Me.LX, resources.GetString("LX.ToolTip"))
        Me.LX.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.LX_MAC)
        Me.GroupBox3.Controls.Add(Me.Btn_LX_WOL)
        Me.GroupBox3.Controls.Add(Me.TextBox42)
        Me.GroupBox3.Controls.Add(Me.Btn_LX_Execute)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.TextBox17)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.TextBox33)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.TextBox34)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.TextBox35)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Btn_LX_Change)
        Me.GroupBox3.Controls.Add(Me.TextBox36)
        Me.GroupBox3.Controls.Add(Me.Btn_LX_Shutdown)
        Me.GroupBox3.Controls.Add(Me.Btn_LX_Reboot)
        Me.GroupBox3.Controls.Add(Me.Btn_LX_Refresh)
        Me.GroupBox3.Controls.Add(Me.Btn_LX_Find)
        Me.GroupBox3.Controls.Add(Me.TextBox16)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.TextBox18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'LX_MAC
        '
        resources.ApplyResources(Me.LX_MAC, "LX_MAC")
        Me.LX_MAC.Name = "LX_MAC"
        Me.ToolTip1.SetToolTip(Me.LX_MAC, resources.GetString("LX_MAC.ToolTip"))
        '
        'Btn_LX_WOL
        '
        resources.ApplyResources(Me.Btn_LX_WOL, "Btn_LX_WOL")
        Me.Btn_LX_WOL.Name = "Btn_LX_WOL"
        Me.Btn_LX_WOL.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_LX_WOL, resources.GetString("Btn_LX_WOL.ToolTip"))
        Me.Btn_LX_WOL.UseVisualStyleBackColor = True
        '
        'TextBox42
        '
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        Me.TextBox42.Name = "TextBox42"
        Me.ToolTip1.SetToolTip(Me.TextBox42, resources.GetString("TextBox42.ToolTip"))
        '
        'Btn_LX_Execute
        '
        resources.ApplyResources(Me.Btn_LX_Execute, "Btn_LX_Execute")
        Me.Btn_LX_Execute.Name = "Btn_LX_Execute"
        Me.Btn_LX_Execute.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_LX_Execute, resources.GetString("Btn_LX_Execute.ToolTip"))
        Me.Btn_LX_Execute.UseVisualStyleBackColor = True
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        Me.ToolTip1.SetToolTip(Me.Label18, resources.GetString("Label18.ToolTip"))
        '
        'TextBox15
        '
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        Me.ToolTip1.SetToolTip(Me.TextBox15, resources.GetString("TextBox15.ToolTip"))
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        Me.ToolTip1.SetToolTip(Me.Label19, resources.GetString("Label19.ToolTip"))
        '
        'TextBox17
        '
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.TextBox17.Name = "TextBox17"
        Me.ToolTip1.SetToolTip(Me.TextBox17, resources.GetString("TextBox17.ToolTip"))
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        Me.ToolTip1.SetToolTip(Me.Label37, resources.GetString("Label37.ToolTip"))
        '
        'TextBox33
        '
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.TextBox33.Name = "TextBox33"
        Me.ToolTip1.SetToolTip(Me.TextBox33, resources.GetString("TextBox33.ToolTip"))
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        Me.ToolTip1.SetToolTip(Me.Label38, resources.GetString("Label38.ToolTip"))
        '
        'TextBox34
        '
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        Me.TextBox34.Name = "TextBox34"
        Me.ToolTip1.SetToolTip(Me.TextBox34, resources.GetString("TextBox34.ToolTip"))
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        Me.ToolTip1.SetToolTip(Me.Label39, resources.GetString("Label39.ToolTip"))
        '
        'TextBox35
        '
        resources.ApplyResources(Me.TextBox35, "TextBox35")
        Me.TextBox35.Name = "TextBox35"
        Me.ToolTip1.SetToolTip(Me.TextBox35, resources.GetString("TextBox35.ToolTip"))
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        Me.ToolTip1.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip"))
        '
        'TextBox36
        '
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        Me.TextBox36.Name = "TextBox36"
        Me.ToolTip1.SetToolTip(Me.TextBox36, resources.GetString("TextBox36.ToolTip"))
        '
        'Btn_LX_Shutdown
        '
        resources.ApplyResources(Me.Btn_LX_Shutdown, "Btn_LX_Shutdown")
        Me.Btn_LX_Shutdown.Name = "Btn_LX_Shutdown"
        Me.Btn_LX_Shutdown.TabStop = True
        Me.ToolTip1.SetToolTip(Me.Btn_LX_Shutdown, resources.GetString("Btn_LX_Shutdown.ToolTip"))
        Me.Btn_LX_Shutdown.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        Me.ToolTip1.SetToolTip(Me.TextBox16, resources.GetString("TextBox16.ToolTip"))
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        Me.ToolTip1.SetToolTip(Me.Label20, resources.GetString("Label20.ToolTip"))
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        Me.ToolTip1.SetToolTip(Me.Label21, resources.GetString("Label21.ToolTip"))
        '
        'TextBox18
        '
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        Me.ToolTip1.SetToolTip(Me.TextBox18, resources.GetString("TextBox18.ToolTip"))
        '
        'start_URI
        '
        resources.ApplyResources(Me.start_URI, "start_URI")
        Me.start_URI.Name = "start_URI"
        Me.ToolTip1.SetToolTip(Me.start_URI, resources.GetString("start_URI.ToolTip"))
        '
        'start_Port
        '
        resources.ApplyResources(Me.start_Port, "start_Port")
        Me.start_Port.Name = "start_Port"
        Me.ToolTip1.SetToolTip(Me.start_Port, resources.GetString("start_Port.ToolTip"))
        '
        'end_URI
        '
        resources.ApplyResources(Me.end_URI, "end_URI")
        Me.end_URI.Name = "end_URI"
        Me.ToolTip1.SetToolTip(Me.end_URI, resources.GetString("end_URI.ToolTip"))
        '
        'end_Port
        '
        resources.ApplyResources(Me.end_Port, "end_Port")
        Me.end_Port.Name = "end_Port"
        Me.ToolTip1.SetToolTip(Me.end_Port, resources.GetString("end_Port.ToolTip"))
        '
        'DirCom
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ExitBtn
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.start_URI)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.start_Port)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.end_URI)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.end_Port)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BackBtn)
        Me.Controls.Add(Me.ExitBtn)
        Me.Controls.Add(Me.SendBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DirCom"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.WTOS.ResumeLayout(False)
        Me.LX.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SendBtn As System.Windows.Forms.Button
    Friend WithEvents ExitBtn As System.Windows.Forms.Button
    Friend WithEvents BackBtn As System.Windows.Forms.Button
    Friend WithEvents Btn_WTOS_Reboot As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_WTOS_Refresh As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_WTOS_find As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_WTOS_Rename As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents WTOS_WDM_refresh As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WTOS_WDM_find As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents WTOS_new As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_WTOS_Shutdown As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents WTOS As System.Windows.Forms.TabPage
    Friend WithEvents LX As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_LX_Shutdown As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_LX_Reboot As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_LX_Refresh As System.Windows.Forms.RadioButton
    Friend WithEvents Btn_LX_Find As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_LX_Execute As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Btn_LX_Change As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents start_URI As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents start_Port As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents end_URI As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents end_Port As System.Windows.Forms.TextBox
    Friend WithEvents Btn_WTOS_WOL As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WTOS_MAC As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LX_MAC As System.Windows.Forms.TextBox
    Friend WithEvents Btn_LX_WOL As System.Windows.Forms.RadioButton
End Class
