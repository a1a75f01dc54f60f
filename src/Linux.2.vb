Partial Public Class Linux
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linux))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.General = New System.Windows.Forms.TabPage
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.Label673 = New System.Windows.Forms.Label
        Me.Label674 = New System.Windows.Forms.Label
        Me.Label675 = New System.Windows.Forms.Label
        Me.Label676 = New System.Windows.Forms.Label
        Me.ComboBox153 = New System.Windows.Forms.ComboBox
        Me.ComboBox154 = New System.Windows.Forms.ComboBox
        Me.ComboBox155 = New System.Windows.Forms.ComboBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.TextBox166 = New System.Windows.Forms.TextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.ComboBox33 = New System.Windows.Forms.ComboBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.General2 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label362 = New System.Windows.Forms.Label
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.ComboBox34 = New System.Windows.Forms.ComboBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.ComboBox35 = New System.Windows.Forms.ComboBox
        Me.ComboBox36 = New System.Windows.Forms.ComboBox
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.ComboBox44 = New System.Windows.Forms.ComboBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.Display = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.ComboBox78 = New System.Windows.Forms.ComboBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.ComboBox77 = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.ComboBox74 = New System.Windows.Forms.ComboBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.ComboBox73 = New System.Windows.Forms.ComboBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.ComboBox72 = New System.Windows.Forms.ComboBox
        Me.ComboBox71 = New System.Windows.Forms.ComboBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.ComboBox45 = New System.Windows.Forms.ComboBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.ComboBox156 = New System.Windows.Forms.ComboBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.ComboBox32 = New System.Windows.Forms.ComboBox
        Me.Label677 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Time = New System.Windows.Forms.TabPage
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.ComboBox86 = New System.Windows.Forms.ComboBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.ComboBox87 = New System.Windows.Forms.ComboBox
        Me.ComboBox88 = New System.Windows.Forms.ComboBox
        Me.ComboBox89 = New System.Windows.Forms.ComboBox
        Me.Label149 = New System.Windows.Forms.Label
        Me.ComboBox90 = New System.Windows.Forms.ComboBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.ComboBox91 = New System.Windows.Forms.ComboBox
        Me.ComboBox92 = New System.Windows.Forms.ComboBox
        Me.ComboBox93 = New System.Windows.Forms.ComboBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.ComboBox85 = New System.Windows.Forms.ComboBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.Network = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.CheckBox222 = New System.Windows.Forms.CheckBox
        Me.Label678 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.CheckBox221 = New System.Windows.Forms.CheckBox
        Me.ComboBox47 = New System.Windows.Forms.ComboBox
        Me.CheckBox220 = New System.Windows.Forms.CheckBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label666 = New System.Windows.Forms.Label
        Me.CheckBox218 = New System.Windows.Forms.CheckBox
        Me.TextBox207 = New System.Windows.Forms.TextBox
        Me.Label667 = New System.Windows.Forms.Label
        Me.Label670 = New System.Windows.Forms.Label
        Me.Label671 = New System.Windows.Forms.Label
        Me.TextBox290 = New System.Windows.Forms.TextBox
        Me.TextBox295 = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label669 = New System.Windows.Forms.Label
        Me.CheckBox219 = New System.Windows.Forms.CheckBox
        Me.TextBox285 = New System.Windows.Forms.TextBox
        Me.Label668 = New System.Windows.Forms.Label
        Me.TextBox300 = New System.Windows.Forms.TextBox
        Me.Label672 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.Printing = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.Local = New System.Windows.Forms.TabPage
        Me.CheckBox136 = New System.Windows.Forms.CheckBox
        Me.Label363 = New System.Windows.Forms.Label
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.LPD = New System.Windows.Forms.TabPage
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Winprint = New System.Windows.Forms.TabPage
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.TextBox176 = New System.Windows.Forms.TextBox
        Me.TextBox177 = New System.Windows.Forms.TextBox
        Me.Label377 = New System.Windows.Forms.Label
        Me.Label378 = New System.Windows.Forms.Label
        Me.Label379 = New System.Windows.Forms.Label
        Me.TextBox181 = New System.Windows.Forms.TextBox
        Me.TextBox178 = New System.Windows.Forms.TextBox
        Me.Label384 = New System.Windows.Forms.Label
        Me.Label380 = New System.Windows.Forms.Label
        Me.TextBox182 = New System.Windows.Forms.TextBox
        Me.TextBox180 = New System.Windows.Forms.TextBox
        Me.CheckBox142 = New System.Windows.Forms.CheckBox
        Me.Label386 = New System.Windows.Forms.Label
        Me.Label385 = New System.Windows.Forms.Label
        Me.Label383 = New System.Windows.Forms.Label
        Me.JetDirect = New System.Windows.Forms.TabPage
        Me.TextBox204 = New System.Windows.Forms.TextBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.TextBox202 = New System.Windows.Forms.TextBox
        Me.TextBox203 = New System.Windows.Forms.TextBox
        Me.CheckBox91 = New System.Windows.Forms.CheckBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label440 = New System.Windows.Forms.Label
        Me.Label441 = New System.Windows.Forms.Label
        Me.Label442 = New System.Windows.Forms.Label
        Me.Label443 = New System.Windows.Forms.Label
        Me.Wireless = New System.Windows.Forms.TabPage
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.ComboBox84 = New System.Windows.Forms.ComboBox
        Me.Label138 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.ComboBox83 = New System.Windows.Forms.ComboBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.ComboBox82 = New System.Windows.Forms.ComboBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.ComboBox81 = New System.Windows.Forms.ComboBox
        Me.ComboBox80 = New System.Windows.Forms.ComboBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.ComboBox79 = New System.Windows.Forms.ComboBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.ICA = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.CheckBox223 = New System.Windows.Forms.CheckBox
        Me.Label679 = New System.Windows.Forms.Label
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label682 = New System.Windows.Forms.Label
        Me.TextBox317 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label681 = New System.Windows.Forms.Label
        Me.Label680 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label361 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Edit_Linux_ICA = New System.Windows.Forms.Button
        Me.Remove = New System.Windows.Forms.Button
        Me.Add = New System.Windows.Forms.Button
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.ComboBox61 = New System.Windows.Forms.ComboBox
        Me.ComboBox62 = New System.Windows.Forms.ComboBox
        Me.ComboBox63 = New System.Windows.Forms.ComboBox
        Me.ComboBox64 = New System.Windows.Forms.ComboBox
        Me.ComboBox65 = New System.Windows.Forms.ComboBox
        Me.ComboBox66 = New System.Windows.Forms.ComboBox
        Me.ComboBox67 = New System.Windows.Forms.ComboBox
        Me.ComboBox68 = New System.Windows.Forms.ComboBox
        Me.ComboBox69 = New System.Windows.Forms.ComboBox
        Me.ComboBox70 = New System.Windows.Forms.ComboBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.ComboBox60 = New System.Windows.Forms.ComboBox
        Me.ComboBox50 = New System.Windows.Forms.ComboBox
        Me.ComboBox59 = New System.Windows.Forms.ComboBox
        Me.ComboBox49 = New System.Windows.Forms.ComboBox
        Me.ComboBox58 = New System.Windows.Forms.ComboBox
        Me.ComboBox48 = New System.Windows.Forms.ComboBox
        Me.ComboBox57 = New System.Windows.Forms.ComboBox
        Me.ComboBox46 = New System.Windows.Forms.ComboBox
        Me.ComboBox56 = New System.Windows.Forms.ComboBox
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.ComboBox55 = New System.Windows.Forms.ComboBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.ComboBox54 = New System.Windows.Forms.ComboBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.ComboBox53 = New System.Windows.Forms.ComboBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.ComboBox52 = New System.Windows.Forms.ComboBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.ComboBox51 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.RDP = New System.Windows.Forms.TabPage
        Me.Edit_Linux_RDP = New System.Windows.Forms.Button
        Me.RemoveRDP = New System.Windows.Forms.Button
        Me.AddRDP = New System.Windows.Forms.Button
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.Firefox = New System.Windows.Forms.TabPage
        Me.Edit_Linux_Firefox = New System.Windows.Forms.Button
        Me.RemoveFF = New System.Windows.Forms.Button
        Me.AddFF = New System.Windows.Forms.Button
        Me.ListView3 = New System.Windows.Forms.ListView
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label357 = New System.Windows.Forms.Label
        Me.Terminal_Emulation = New System.Windows.Forms.TabPage
        Me.Edit_Linux_TEC = New System.Windows.Forms.Button
        Me.RemoveTEC = New System.Windows.Forms.Button
        Me.AddTEC = New System.Windows.Forms.Button
        Me.ListView4 = New System.Windows.Forms.ListView
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.SSH = New System.Windows.Forms.TabPage
        Me.Edit_Linux_SSH = New System.Windows.Forms.Button
        Me.RemoveSSH = New System.Windows.Forms.Button
        Me.AddSSH = New System.Windows.Forms.Button
        Me.ListView5 = New System.Windows.Forms.ListView
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader
        Me.XDMCP = New System.Windows.Forms.TabPage
        Me.Edit_Linux_XDMCP = New System.Windows.Forms.Button
        Me.RemoveXDMCP = New System.Windows.Forms.Button
        Me.AddXDMCP = New System.Windows.Forms.Button
        Me.ListView6 = New System.Windows.Forms.ListView
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader
        Me.VNCViewer = New System.Windows.Forms.TabPage
        Me.Edit_Linux_VNC = New System.Windows.Forms.Button
        Me.RemoveVNC = New System.Windows.Forms.Button
        Me.AddVNC = New System.Windows.Forms.Button
        Me.ListView7 = New System.Windows.Forms.ListView
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader
        Me.NoMachine = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.ListView8 = New System.Windows.Forms.ListView
        Me.ColumnHeader25 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader26 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader27 = New System.Windows.Forms.ColumnHeader
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label372 = New System.Windows.Forms.Label
        Me.Label373 = New System.Windows.Forms.Label
        Me.Label375 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.TabPage32 = New System.Windows.Forms.TabPage
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.CheckBox137 = New System.Windows.Forms.CheckBox
        Me.TabPage33 = New System.Windows.Forms.TabPage
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.CheckBox138 = New System.Windows.Forms.CheckBox
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.SMB = New System.Windows.Forms.TabPage
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.TextBox170 = New System.Windows.Forms.TextBox
        Me.TextBox171 = New System.Windows.Forms.TextBox
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.ComboBox75 = New System.Windows.Forms.ComboBox
        Me.CheckBox139 = New System.Windows.Forms.CheckBox
        Me.Label370 = New System.Windows.Forms.Label
        Me.Label371 = New System.Windows.Forms.Label
        Me.TabPage34 = New System.Windows.Forms.TabPage
        Me.ComboBox76 = New System.Windows.Forms.ComboBox
        Me.CheckBox140 = New System.Windows.Forms.CheckBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.Label374 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GenerateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayLoadedFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisplayConfiguredFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.TextBox316 = New System.Windows.Forms.TextBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog
        Me.TabControl1.SuspendLayout()
        Me.General.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.General2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Display.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Time.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Network.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Printing.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Local.SuspendLayout()
        Me.LPD.SuspendLayout()
        Me.Winprint.SuspendLayout()
        Me.JetDirect.SuspendLayout()
        Me.Wireless.SuspendLayout()
        Me.ICA.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.RDP.SuspendLayout()
        Me.Firefox.SuspendLayout()
        Me.Terminal_Emulation.SuspendLayout()
        Me.SSH.SuspendLayout()
        Me.XDMCP.SuspendLayout()
        Me.VNCViewer.SuspendLayout()
        Me.NoMachine.SuspendLayout()
        Me.TabPage32.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.SMB.SuspendLayout()
        Me.TabPage34.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.General2)
        Me.TabControl1.Controls.Add(Me.Display)
        Me.TabControl1.Controls.Add(Me.Time)
        Me.TabControl1.Controls.Add(Me.Network)
        Me.TabControl1.Controls.Add(Me.Printing)
        Me.TabControl1.Controls.Add(Me.Wireless)
        Me.TabControl1.Controls.Add(Me.ICA)
        Me.TabControl1.Controls.Add(Me.RDP)
        Me.TabControl1.Controls.Add(Me.Firefox)
        Me.TabControl1.Controls.Add(Me.Terminal_Emulation)
        Me.TabControl1.Controls.Add(Me.SSH)
        Me.TabControl1.Controls.Add(Me.XDMCP)
        Me.TabControl1.Controls.Add(Me.VNCViewer)
        Me.TabControl1.Controls.Add(Me.NoMachine)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        '
        'General
        '
        resources.ApplyResources(Me.General, "General")
        Me.General.Controls.Add(Me.GroupBox16)
        Me.General.Controls.Add(Me.GroupBox19)
        Me.General.Controls.Add(Me.GroupBox17)
        Me.General.Controls.Add(Me.GroupBox18)
        Me.General.Controls.Add(Me.GroupBox15)
        Me.General.Name = "General"
        Me.ToolTip1.SetToolTip(Me.General, resources.GetString("General.ToolTip"))
        Me.General.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Controls.Add(Me.Label38)
        Me.GroupBox16.Controls.Add(Me.CheckBox14)
        Me.GroupBox16.Controls.Add(Me.Label673)
        Me.GroupBox16.Controls.Add(Me.Label674)
        Me.GroupBox16.Controls.Add(Me.Label675)
        Me.GroupBox16.Controls.Add(Me.Label676)
        Me.GroupBox16.Controls.Add(Me.ComboBox153)
        Me.GroupBox16.Controls.Add(Me.ComboBox154)
        Me.GroupBox16.Controls.Add(Me.ComboBox155)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox16, resources.GetString("GroupBox16.ToolTip"))
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        Me.ToolTip1.SetToolTip(Me.Label38, resources.GetString("Label38.ToolTip"))
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.Name = "CheckBox14"
        Me.ToolTip1.SetToolTip(Me.CheckBox14, resources.GetString("CheckBox14.ToolTip"))
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'Label673
        '
        resources.ApplyResources(Me.Label673, "Label673")
        Me.Label673.Name = "Label673"
        Me.ToolTip1.SetToolTip(Me.Label673, resources.GetString("Label673.ToolTip"))
        '
        'Label674
        '
        resources.ApplyResources(Me.Label674, "Label674")
        Me.Label674.Name = "Label674"
        Me.ToolTip1.SetToolTip(Me.Label674, resources.GetString("Label674.ToolTip"))
        '
        'Label675
        '
        resources.ApplyResources(Me.Label675, "Label675")
        Me.Label675.Name = "Label675"
        Me.ToolTip1.SetToolTip(Me.Label675, resources.GetString("Label675.ToolTip"))
        '
        'Label676
        '
        resources.ApplyResources(Me.Label676, "Label676")
        Me.Label676.Name = "Label676"
        Me.ToolTip1.SetToolTip(Me.Label676, resources.GetString("Label676.ToolTip"))
        '
        'ComboBox153
        '
        resources.ApplyResources(Me.ComboBox153, "ComboBox153")
        Me.ComboBox153.FormattingEnabled = True
        Me.ComboBox153.Items.AddRange(New Object() {resources.GetString("ComboBox153.Items"), resources.GetString("ComboBox153.Items1"), resources.GetString("ComboBox153.Items2"), resources.GetString("ComboBox153.Items3")})
        Me.ComboBox153.Name = "ComboBox153"
        Me.ToolTip1.SetToolTip(Me.ComboBox153, resources.GetString("ComboBox153.ToolTip"))
        '
        'ComboBox154
        '
        resources.ApplyResources(Me.ComboBox154, "ComboBox154")
        Me.ComboBox154.FormattingEnabled = True
        Me.ComboBox154.Items.AddRange(New Object() {resources.GetString("ComboBox154.Items"), resources.GetString("ComboBox154.Items1"), resources.GetString("ComboBox154.Items2"), resources.GetString("ComboBox154.Items3")})
        Me.ComboBox154.Name = "ComboBox154"
        Me.ToolTip1.SetToolTip(Me.ComboBox154, resources.GetString("ComboBox154.ToolTip"))
        '
        'ComboBox155
        '
        resources.ApplyResources(Me.ComboBox155, "ComboBox155")
        Me.ComboBox155.FormattingEnabled = True
        Me.ComboBox155.Items.AddRange(New Object() {resources.GetString("ComboBox155.Items"), resources.GetString("ComboBox155.Items1"), resources.GetString("ComboBox155.Items2"), resources.GetString("ComboBox155.Items3")})
        Me.ComboBox155.Name = "ComboBox155"
        Me.ToolTip1.SetToolTip(Me.ComboBox155, resources.GetString("ComboBox155.ToolTip"))
        '
        'GroupBox19
        '
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Controls.Add(Me.Label4)
        Me.GroupBox19.Controls.Add(Me.TextBox3)
        Me.GroupBox19.Controls.Add(Me.Label41)
        Me.GroupBox19.Controls.Add(Me.CheckBox15)
        Me.GroupBox19.Controls.Add(Me.Label10)
        Me.GroupBox19.Controls.Add(Me.ComboBox9)
        Me.GroupBox19.Controls.Add(Me.Label12)
        Me.GroupBox19.Controls.Add(Me.CheckBox2)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox19, resources.GetString("GroupBox19.ToolTip"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.ToolTip1.SetToolTip(Me.TextBox3, resources.GetString("TextBox3.ToolTip"))
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        Me.ToolTip1.SetToolTip(Me.Label41, resources.GetString("Label41.ToolTip"))
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.Name = "CheckBox15"
        Me.ToolTip1.SetToolTip(Me.CheckBox15, resources.GetString("CheckBox15.ToolTip"))
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        '
        'ComboBox9
        '
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {resources.GetString("ComboBox9.Items"), resources.GetString("ComboBox9.Items1"), resources.GetString("ComboBox9.Items2"), resources.GetString("ComboBox9.Items3")})
        Me.ComboBox9.Name = "ComboBox9"
        Me.ToolTip1.SetToolTip(Me.ComboBox9, resources.GetString("ComboBox9.ToolTip"))
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.ToolTip1.SetToolTip(Me.CheckBox2, resources.GetString("CheckBox2.ToolTip"))
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Controls.Add(Me.Label39)
        Me.GroupBox17.Controls.Add(Me.Label44)
        Me.GroupBox17.Controls.Add(Me.TextBox15)
        Me.GroupBox17.Controls.Add(Me.Label40)
        Me.GroupBox17.Controls.Add(Me.CheckBox12)
        Me.GroupBox17.Controls.Add(Me.CheckBox13)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox17, resources.GetString("GroupBox17.ToolTip"))
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        Me.ToolTip1.SetToolTip(Me.Label39, resources.GetString("Label39.ToolTip"))
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        Me.ToolTip1.SetToolTip(Me.Label44, resources.GetString("Label44.ToolTip"))
        '
        'TextBox15
        '
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        Me.ToolTip1.SetToolTip(Me.TextBox15, resources.GetString("TextBox15.ToolTip"))
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        Me.ToolTip1.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip"))
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.Name = "CheckBox12"
        Me.ToolTip1.SetToolTip(Me.CheckBox12, resources.GetString("CheckBox12.ToolTip"))
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.Name = "CheckBox13"
        Me.ToolTip1.SetToolTip(Me.CheckBox13, resources.GetString("CheckBox13.ToolTip"))
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Controls.Add(Me.Label1)
        Me.GroupBox18.Controls.Add(Me.ComboBox1)
        Me.GroupBox18.Controls.Add(Me.Label2)
        Me.GroupBox18.Controls.Add(Me.Label3)
        Me.GroupBox18.Controls.Add(Me.TextBox1)
        Me.GroupBox18.Controls.Add(Me.TextBox2)
        Me.GroupBox18.Controls.Add(Me.Label97)
        Me.GroupBox18.Controls.Add(Me.Label98)
        Me.GroupBox18.Controls.Add(Me.TextBox169)
        Me.GroupBox18.Controls.Add(Me.Label99)
        Me.GroupBox18.Controls.Add(Me.TextBox168)
        Me.GroupBox18.Controls.Add(Me.Label100)
        Me.GroupBox18.Controls.Add(Me.TextBox167)
        Me.GroupBox18.Controls.Add(Me.TextBox166)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox18, resources.GetString("GroupBox18.ToolTip"))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'ComboBox1
        '
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2")})
        Me.ComboBox1.Name = "ComboBox1"
        Me.ToolTip1.SetToolTip(Me.ComboBox1, resources.GetString("ComboBox1.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.ToolTip1.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip"))
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.ToolTip1.SetToolTip(Me.TextBox2, resources.GetString("TextBox2.ToolTip"))
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.Name = "Label97"
        Me.ToolTip1.SetToolTip(Me.Label97, resources.GetString("Label97.ToolTip"))
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.Name = "Label98"
        Me.ToolTip1.SetToolTip(Me.Label98, resources.GetString("Label98.ToolTip"))
        '
        'TextBox169
        '
        resources.ApplyResources(Me.TextBox169, "TextBox169")
        Me.TextBox169.Name = "TextBox169"
        Me.ToolTip1.SetToolTip(Me.TextBox169, resources.GetString("TextBox169.ToolTip"))
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.Name = "Label99"
        Me.ToolTip1.SetToolTip(Me.Label99, resources.GetString("Label99.ToolTip"))
        '
        'TextBox168
        '
        resources.ApplyResources(Me.TextBox168, "TextBox168")
        Me.TextBox168.Name = "TextBox168"
        Me.ToolTip1.SetToolTip(Me.TextBox168, resources.GetString("TextBox168.ToolTip"))
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.Name = "Label100"
        Me.ToolTip1.SetToolTip(Me.Label100, resources.GetString("Label100.ToolTip"))
        '
        'TextBox167
        '
        resources.ApplyResources(Me.TextBox167, "TextBox167")
        Me.TextBox167.Name = "TextBox167"
        Me.ToolTip1.SetToolTip(Me.TextBox167, resources.GetString("TextBox167.ToolTip"))
        '
        'TextBox166
        '
        resources.ApplyResources(Me.TextBox166, "TextBox166")
        Me.TextBox166.Name = "TextBox166"
        Me.ToolTip1.SetToolTip(Me.TextBox166, resources.GetString("TextBox166.ToolTip"))
        '
        'GroupBox15
        '
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Controls.Add(Me.Label28)
        Me.GroupBox15.Controls.Add(Me.Label95)
        Me.GroupBox15.Controls.Add(Me.ComboBox33)
        Me.GroupBox15.Controls.Add(Me.Label96)
        Me.GroupBox15.Controls.Add(Me.CheckBox32)
        Me.GroupBox15.Controls.Add(Me.CheckBox34)
        Me.GroupBox15.Controls.Add(Me.Label15)
        Me.GroupBox15.Controls.Add(Me.CheckBox1)
        Me.GroupBox15.Controls.Add(Me.Label34)
        Me.GroupBox15.Controls.Add(Me.CheckBox7)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox15, resources.GetString("GroupBox15.ToolTip"))
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        Me.ToolTip1.SetToolTip(Me.Label28, resources.GetString("Label28.ToolTip"))
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.Name = "Label95"
        Me.ToolTip1.SetToolTip(Me.Label95, resources.GetString("Label95.ToolTip"))
        '
        'ComboBox33
        '
        resources.ApplyResources(Me.ComboBox33, "ComboBox33")
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {resources.GetString("ComboBox33.Items"), resources.GetString("ComboBox33.Items1"), resources.GetString("ComboBox33.Items2")})
        Me.ComboBox33.Name = "ComboBox33"
        Me.ToolTip1.SetToolTip(Me.ComboBox33, resources.GetString("ComboBox33.ToolTip"))
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.Name = "Label96"
        Me.ToolTip1.SetToolTip(Me.Label96, resources.GetString("Label96.ToolTip"))
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.Name = "CheckBox32"
        Me.ToolTip1.SetToolTip(Me.CheckBox32, resources.GetString("CheckBox32.ToolTip"))
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.Name = "CheckBox34"
        Me.ToolTip1.SetToolTip(Me.CheckBox34, resources.GetString("CheckBox34.ToolTip"))
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, resources.GetString("CheckBox1.ToolTip"))
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        Me.ToolTip1.SetToolTip(Me.Label34, resources.GetString("Label34.ToolTip"))
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.Name = "CheckBox7"
        Me.ToolTip1.SetToolTip(Me.CheckBox7, resources.GetString("CheckBox7.ToolTip"))
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'General2
        '
        resources.ApplyResources(Me.General2, "General2")
        Me.General2.Controls.Add(Me.GroupBox5)
        Me.General2.Controls.Add(Me.GroupBox4)
        Me.General2.Controls.Add(Me.GroupBox3)
        Me.General2.Controls.Add(Me.GroupBox2)
        Me.General2.Controls.Add(Me.GroupBox1)
        Me.General2.Name = "General2"
        Me.ToolTip1.SetToolTip(Me.General2, resources.GetString("General2.ToolTip"))
        Me.General2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.Label362)
        Me.GroupBox5.Controls.Add(Me.CheckBox36)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox5, resources.GetString("GroupBox5.ToolTip"))
        '
        'Label362
        '
        resources.ApplyResources(Me.Label362, "Label362")
        Me.Label362.Name = "Label362"
        Me.ToolTip1.SetToolTip(Me.Label362, resources.GetString("Label362.ToolTip"))
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.Name = "CheckBox36"
        Me.ToolTip1.SetToolTip(Me.CheckBox36, resources.GetString("CheckBox36.ToolTip"))
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.Label87)
        Me.GroupBox4.Controls.Add(Me.ComboBox29)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.Name = "Label87"
        Me.ToolTip1.SetToolTip(Me.Label87, resources.GetString("Label87.ToolTip"))
        '
        'ComboBox29
        '
        resources.ApplyResources(Me.ComboBox29, "ComboBox29")
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {resources.GetString("ComboBox29.Items"), resources.GetString("ComboBox29.Items1"), resources.GetString("ComboBox29.Items2"), resources.GetString("ComboBox29.Items3"), resources.GetString("ComboBox29.Items4"), resources.GetString("ComboBox29.Items5"), resources.GetString("ComboBox29.Items6"), resources.GetString("ComboBox29.Items7"), resources.GetString("ComboBox29.Items8"), resources.GetString("ComboBox29.Items9"), resources.GetString("ComboBox29.Items10"), resources.GetString("ComboBox29.Items11"), resources.GetString("ComboBox29.Items12"), resources.GetString("ComboBox29.Items13")})
        Me.ComboBox29.Name = "ComboBox29"
        Me.ToolTip1.SetToolTip(Me.ComboBox29, resources.GetString("ComboBox29.ToolTip"))
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.TextBox20)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        Me.ToolTip1.SetToolTip(Me.Label35, resources.GetString("Label35.ToolTip"))
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        Me.ToolTip1.SetToolTip(Me.Label36, resources.GetString("Label36.ToolTip"))
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        Me.ToolTip1.SetToolTip(Me.Label37, resources.GetString("Label37.ToolTip"))
        '
        'TextBox20
        '
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        Me.ToolTip1.SetToolTip(Me.TextBox20, resources.GetString("TextBox20.ToolTip"))
        '
        'NumericUpDown1
        '
        resources.ApplyResources(Me.NumericUpDown1, "NumericUpDown1")
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.ToolTip1.SetToolTip(Me.NumericUpDown1, resources.GetString("NumericUpDown1.ToolTip"))
        '
        'TextBox9
        '
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        Me.ToolTip1.SetToolTip(Me.TextBox9, resources.GetString("TextBox9.ToolTip"))
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Label105)
        Me.GroupBox2.Controls.Add(Me.ComboBox34)
        Me.GroupBox2.Controls.Add(Me.Label106)
        Me.GroupBox2.Controls.Add(Me.Label107)
        Me.GroupBox2.Controls.Add(Me.Label108)
        Me.GroupBox2.Controls.Add(Me.Label110)
        Me.GroupBox2.Controls.Add(Me.Label111)
        Me.GroupBox2.Controls.Add(Me.ComboBox35)
        Me.GroupBox2.Controls.Add(Me.ComboBox36)
        Me.GroupBox2.Controls.Add(Me.ComboBox37)
        Me.GroupBox2.Controls.Add(Me.ComboBox38)
        Me.GroupBox2.Controls.Add(Me.ComboBox39)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.Name = "Label105"
        Me.ToolTip1.SetToolTip(Me.Label105, resources.GetString("Label105.ToolTip"))
        '
        'ComboBox34
        '
        resources.ApplyResources(Me.ComboBox34, "ComboBox34")
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {resources.GetString("ComboBox34.Items"), resources.GetString("ComboBox34.Items1"), resources.GetString("ComboBox34.Items2"), resources.GetString("ComboBox34.Items3")})
        Me.ComboBox34.Name = "ComboBox34"
        Me.ToolTip1.SetToolTip(Me.ComboBox34, resources.GetString("ComboBox34.ToolTip"))
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.Name = "Label106"
        Me.ToolTip1.SetToolTip(Me.Label106, resources.GetString("Label106.ToolTip"))
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.Name = "Label107"
        Me.ToolTip1.SetToolTip(Me.Label107, resources.GetString("Label107.ToolTip"))
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.Name = "Label108"
        Me.ToolTip1.SetToolTip(Me.Label108, resources.GetString("Label108.ToolTip"))
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.Name = "Label110"
        Me.ToolTip1.SetToolTip(Me.Label110, resources.GetString("Label110.ToolTip"))
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.Name = "Label111"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
