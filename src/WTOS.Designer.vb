Partial Class WTOS
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WTOS))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label360 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label359 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label357 = New System.Windows.Forms.Label
        Me.Label358 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.DB_Refresh = New System.Windows.Forms.Button
        Me.MySQL_DB_Create = New System.Windows.Forms.Button
        Me.MySQL_Machine_Add = New System.Windows.Forms.Button
        Me.MySQL_User_Add = New System.Windows.Forms.Button
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.DB_edit_wnos = New System.Windows.Forms.Button
        Me.DB_Show_ini = New System.Windows.Forms.Button
        Me.DB_Delete = New System.Windows.Forms.Button
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.CheckBox91 = New System.Windows.Forms.CheckBox
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label265 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.Label269 = New System.Windows.Forms.Label
        Me.Label268 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.Label292 = New System.Windows.Forms.Label
        Me.Label293 = New System.Windows.Forms.Label
        Me.Label294 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.Label296 = New System.Windows.Forms.Label
        Me.Label297 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.Label300 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.Label321 = New System.Windows.Forms.Label
        Me.Label322 = New System.Windows.Forms.Label
        Me.CheckBox130 = New System.Windows.Forms.CheckBox
        Me.Label329 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label324 = New System.Windows.Forms.Label
        Me.Label325 = New System.Windows.Forms.Label
        Me.Label340 = New System.Windows.Forms.Label
        Me.Label339 = New System.Windows.Forms.Label
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label344 = New System.Windows.Forms.Label
        Me.Label345 = New System.Windows.Forms.Label
        Me.Label348 = New System.Windows.Forms.Label
        Me.Label349 = New System.Windows.Forms.Label
        Me.Label350 = New System.Windows.Forms.Label
        Me.Label351 = New System.Windows.Forms.Label
        Me.Label342 = New System.Windows.Forms.Label
        Me.Label341 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label353 = New System.Windows.Forms.Label
        Me.Label354 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label356 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Label367 = New System.Windows.Forms.Label
        Me.Label330 = New System.Windows.Forms.Label
        Me.Label338 = New System.Windows.Forms.Label
        Me.Label337 = New System.Windows.Forms.Label
        Me.Label328 = New System.Windows.Forms.Label
        Me.Label327 = New System.Windows.Forms.Label
        Me.Label331 = New System.Windows.Forms.Label
        Me.Label332 = New System.Windows.Forms.Label
        Me.Label333 = New System.Windows.Forms.Label
        Me.Label334 = New System.Windows.Forms.Label
        Me.Label335 = New System.Windows.Forms.Label
        Me.Label336 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.Label373 = New System.Windows.Forms.Label
        Me.Label374 = New System.Windows.Forms.Label
        Me.Label375 = New System.Windows.Forms.Label
        Me.Label376 = New System.Windows.Forms.Label
        Me.Label377 = New System.Windows.Forms.Label
        Me.Label378 = New System.Windows.Forms.Label
        Me.Label372 = New System.Windows.Forms.Label
        Me.Label371 = New System.Windows.Forms.Label
        Me.Label370 = New System.Windows.Forms.Label
        Me.Label380 = New System.Windows.Forms.Label
        Me.Label379 = New System.Windows.Forms.Label
        Me.Label352 = New System.Windows.Forms.Label
        Me.Label382 = New System.Windows.Forms.Label
        Me.Label381 = New System.Windows.Forms.Label
        Me.Label383 = New System.Windows.Forms.Label
        Me.Label384 = New System.Windows.Forms.Label
        Me.Label385 = New System.Windows.Forms.Label
        Me.Label386 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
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
        Me.GeneralTipsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HowToConfigureDDCLiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RDP = New System.Windows.Forms.TabPage
        Me.CheckBox129 = New System.Windows.Forms.CheckBox
        Me.ComboBox68 = New System.Windows.Forms.ComboBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.Edit_WTOS_RDP = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.Nr = New System.Windows.Forms.ColumnHeader
        Me.Description = New System.Windows.Forms.ColumnHeader
        Me.Host = New System.Windows.Forms.ColumnHeader
        Me.ICA = New System.Windows.Forms.TabPage
        Me.TabControl5 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TextBox116 = New System.Windows.Forms.TextBox
        Me.CheckBox124 = New System.Windows.Forms.CheckBox
        Me.ComboBox85 = New System.Windows.Forms.ComboBox
        Me.ComboBox84 = New System.Windows.Forms.ComboBox
        Me.CheckBox123 = New System.Windows.Forms.CheckBox
        Me.CheckBox115 = New System.Windows.Forms.CheckBox
        Me.CheckBox111 = New System.Windows.Forms.CheckBox
        Me.CheckBox103 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label290 = New System.Windows.Forms.Label
        Me.CheckBox65 = New System.Windows.Forms.CheckBox
        Me.ComboBox54 = New System.Windows.Forms.ComboBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.CheckBox74 = New System.Windows.Forms.CheckBox
        Me.ComboBox53 = New System.Windows.Forms.ComboBox
        Me.CheckBox73 = New System.Windows.Forms.CheckBox
        Me.CheckBox72 = New System.Windows.Forms.CheckBox
        Me.CheckBox70 = New System.Windows.Forms.CheckBox
        Me.ComboBox71 = New System.Windows.Forms.ComboBox
        Me.ComboBox62 = New System.Windows.Forms.ComboBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.CheckBox69 = New System.Windows.Forms.CheckBox
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox68 = New System.Windows.Forms.CheckBox
        Me.Label154 = New System.Windows.Forms.Label
        Me.CheckBox71 = New System.Windows.Forms.CheckBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.ComboBox61 = New System.Windows.Forms.ComboBox
        Me.ComboBox60 = New System.Windows.Forms.ComboBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Edit_WTOS_ICA = New System.Windows.Forms.Button
        Me.GeneralSession = New System.Windows.Forms.TabPage
        Me.CheckBox146 = New System.Windows.Forms.CheckBox
        Me.Label347 = New System.Windows.Forms.Label
        Me.Label346 = New System.Windows.Forms.Label
        Me.TextBox114 = New System.Windows.Forms.TextBox
        Me.TextBox113 = New System.Windows.Forms.TextBox
        Me.CheckBox131 = New System.Windows.Forms.CheckBox
        Me.CheckBox110 = New System.Windows.Forms.CheckBox
        Me.CheckBox105 = New System.Windows.Forms.CheckBox
        Me.CheckBox104 = New System.Windows.Forms.CheckBox
        Me.CheckBox100 = New System.Windows.Forms.CheckBox
        Me.ComboBox69 = New System.Windows.Forms.ComboBox
        Me.CheckBox94 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox61 = New System.Windows.Forms.CheckBox
        Me.CheckBox60 = New System.Windows.Forms.CheckBox
        Me.Label189 = New System.Windows.Forms.Label
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Wireless = New System.Windows.Forms.TabPage
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.TextBox119 = New System.Windows.Forms.TextBox
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.CheckBox99 = New System.Windows.Forms.CheckBox
        Me.CheckBox98 = New System.Windows.Forms.CheckBox
        Me.CheckBox97 = New System.Windows.Forms.CheckBox
        Me.CheckBox96 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.ComboBox72 = New System.Windows.Forms.ComboBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.Label250 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.ComboBox66 = New System.Windows.Forms.ComboBox
        Me.Label247 = New System.Windows.Forms.Label
        Me.ComboBox65 = New System.Windows.Forms.ComboBox
        Me.Label246 = New System.Windows.Forms.Label
        Me.ComboBox64 = New System.Windows.Forms.ComboBox
        Me.Label245 = New System.Windows.Forms.Label
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.Label256 = New System.Windows.Forms.Label
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.ComboBox67 = New System.Windows.Forms.ComboBox
        Me.Label255 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.Label252 = New System.Windows.Forms.Label
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.CheckBox120 = New System.Windows.Forms.CheckBox
        Me.ComboBox78 = New System.Windows.Forms.ComboBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.ComboBox75 = New System.Windows.Forms.ComboBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Printing = New System.Windows.Forms.TabPage
        Me.Label264 = New System.Windows.Forms.Label
        Me.CheckBox63 = New System.Windows.Forms.CheckBox
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.Local = New System.Windows.Forms.TabPage
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.LPD = New System.Windows.Forms.TabPage
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox166 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.SMB = New System.Windows.Forms.TabPage
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.Label263 = New System.Windows.Forms.Label
        Me.CheckBox93 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.TextBox155 = New System.Windows.Forms.TextBox
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.TextBox153 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.Options = New System.Windows.Forms.TabPage
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.Network = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.ComboBox49 = New System.Windows.Forms.ComboBox
        Me.CheckBox95 = New System.Windows.Forms.CheckBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.ComboBox59 = New System.Windows.Forms.ComboBox
        Me.CheckBox89 = New System.Windows.Forms.CheckBox
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.CheckBox102 = New System.Windows.Forms.CheckBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.CheckBox64 = New System.Windows.Forms.CheckBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.CheckBox140 = New System.Windows.Forms.CheckBox
        Me.CheckBox139 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox138 = New System.Windows.Forms.CheckBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.CheckBox126 = New System.Windows.Forms.CheckBox
        Me.CheckBox127 = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.TextBox118 = New System.Windows.Forms.TextBox
        Me.TextBox117 = New System.Windows.Forms.TextBox
        Me.CheckBox141 = New System.Windows.Forms.CheckBox
        Me.Label326 = New System.Windows.Forms.Label
        Me.CheckBox122 = New System.Windows.Forms.CheckBox
        Me.ComboBox80 = New System.Windows.Forms.ComboBox
        Me.ComboBox79 = New System.Windows.Forms.ComboBox
        Me.Label177 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.ComboBox87 = New System.Windows.Forms.ComboBox
        Me.TextBox115 = New System.Windows.Forms.TextBox
        Me.CheckBox112 = New System.Windows.Forms.CheckBox
        Me.ComboBox74 = New System.Windows.Forms.ComboBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.CheckBox101 = New System.Windows.Forms.CheckBox
        Me.ComboBox73 = New System.Windows.Forms.ComboBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.CheckBox86 = New System.Windows.Forms.CheckBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.ComboBox47 = New System.Windows.Forms.ComboBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.CheckBox144 = New System.Windows.Forms.CheckBox
        Me.CheckBox143 = New System.Windows.Forms.CheckBox
        Me.CheckBox109 = New System.Windows.Forms.CheckBox
        Me.Label157 = New System.Windows.Forms.Label
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.CheckBox87 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.Time = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label234 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.ComboBox46 = New System.Windows.Forms.ComboBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.CheckBox106 = New System.Windows.Forms.CheckBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.Display = New System.Windows.Forms.TabPage
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.ComboBox45 = New System.Windows.Forms.ComboBox
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.CheckBox137 = New System.Windows.Forms.CheckBox
        Me.ComboBox81 = New System.Windows.Forms.ComboBox
        Me.ComboBox52 = New System.Windows.Forms.ComboBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.ComboBox51 = New System.Windows.Forms.ComboBox
        Me.ComboBox50 = New System.Windows.Forms.ComboBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.ComboBox91 = New System.Windows.Forms.ComboBox
        Me.ComboBox89 = New System.Windows.Forms.ComboBox
        Me.ComboBox88 = New System.Windows.Forms.ComboBox
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox90 = New System.Windows.Forms.ComboBox
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox32 = New System.Windows.Forms.ComboBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.InputDevices = New System.Windows.Forms.TabPage
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.CheckBox55 = New System.Windows.Forms.CheckBox
        Me.CheckBox54 = New System.Windows.Forms.CheckBox
        Me.CheckBox53 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.CheckBox90 = New System.Windows.Forms.CheckBox
        Me.ComboBox57 = New System.Windows.Forms.ComboBox
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown
        Me.Label161 = New System.Windows.Forms.Label
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.ComboBox44 = New System.Windows.Forms.ComboBox
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.General3 = New System.Windows.Forms.TabPage
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.CheckBox128 = New System.Windows.Forms.CheckBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox112 = New System.Windows.Forms.TextBox
        Me.TextBox111 = New System.Windows.Forms.TextBox
        Me.TextBox110 = New System.Windows.Forms.TextBox
        Me.ComboBox83 = New System.Windows.Forms.ComboBox
        Me.CheckBox132 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox133 = New System.Windows.Forms.CheckBox
        Me.CheckBox134 = New System.Windows.Forms.CheckBox
        Me.CheckBox135 = New System.Windows.Forms.CheckBox
        Me.CheckBox136 = New System.Windows.Forms.CheckBox
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.Label674 = New System.Windows.Forms.Label
        Me.Label675 = New System.Windows.Forms.Label
        Me.Label676 = New System.Windows.Forms.Label
        Me.ComboBox153 = New System.Windows.Forms.ComboBox
        Me.ComboBox154 = New System.Windows.Forms.ComboBox
        Me.ComboBox155 = New System.Windows.Forms.ComboBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CheckBox62 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label319 = New System.Windows.Forms.Label
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.CheckBox121 = New System.Windows.Forms.CheckBox
        Me.Label318 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.General2 = New System.Windows.Forms.TabPage
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.Label285 = New System.Windows.Forms.Label
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.CheckBox147 = New System.Windows.Forms.CheckBox
        Me.TextBox120 = New System.Windows.Forms.TextBox
        Me.ComboBox86 = New System.Windows.Forms.ComboBox
        Me.ComboBox55 = New System.Windows.Forms.ComboBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown
        Me.CheckBox145 = New System.Windows.Forms.CheckBox
        Me.CheckBox142 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.ComboBox48 = New System.Windows.Forms.ComboBox
        Me.ComboBox34 = New System.Windows.Forms.ComboBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.ComboBox35 = New System.Windows.Forms.ComboBox
        Me.ComboBox36 = New System.Windows.Forms.ComboBox
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.ComboBox56 = New System.Windows.Forms.ComboBox
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.General = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox92 = New System.Windows.Forms.CheckBox
        Me.ComboBox76 = New System.Windows.Forms.ComboBox
        Me.CheckBox88 = New System.Windows.Forms.CheckBox
        Me.ComboBox58 = New System.Windows.Forms.ComboBox
        Me.ComboBox33 = New System.Windows.Forms.ComboBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.CheckBox108 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox125 = New System.Windows.Forms.CheckBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.ComboBox70 = New System.Windows.Forms.ComboBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TCX = New System.Windows.Forms.TabPage
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.ComboBox63 = New System.Windows.Forms.ComboBox
        Me.CheckBox66 = New System.Windows.Forms.CheckBox
        Me.CheckBox67 = New System.Windows.Forms.CheckBox
        Me.CheckBox85 = New System.Windows.Forms.CheckBox
        Me.CheckBox75 = New System.Windows.Forms.CheckBox
        Me.CheckBox84 = New System.Windows.Forms.CheckBox
        Me.CheckBox76 = New System.Windows.Forms.CheckBox
        Me.CheckBox83 = New System.Windows.Forms.CheckBox
        Me.CheckBox77 = New System.Windows.Forms.CheckBox
        Me.CheckBox82 = New System.Windows.Forms.CheckBox
        Me.CheckBox78 = New System.Windows.Forms.CheckBox
        Me.CheckBox81 = New System.Windows.Forms.CheckBox
        Me.CheckBox79 = New System.Windows.Forms.CheckBox
        Me.CheckBox80 = New System.Windows.Forms.CheckBox
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.ComboBox82 = New System.Windows.Forms.ComboBox
        Me.CheckBox114 = New System.Windows.Forms.CheckBox
        Me.CheckBox113 = New System.Windows.Forms.CheckBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.Label235 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Label236 = New System.Windows.Forms.Label
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.Label237 = New System.Windows.Forms.Label
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.Label238 = New System.Windows.Forms.Label
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.Services = New System.Windows.Forms.TabPage
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.CheckBox107 = New System.Windows.Forms.CheckBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.CheckBox59 = New System.Windows.Forms.CheckBox
        Me.CheckBox58 = New System.Windows.Forms.CheckBox
        Me.CheckBox57 = New System.Windows.Forms.CheckBox
        Me.CheckBox56 = New System.Windows.Forms.CheckBox
        Me.Troubleshooting = New System.Windows.Forms.TabPage
        Me.CheckBox119 = New System.Windows.Forms.CheckBox
        Me.CheckBox118 = New System.Windows.Forms.CheckBox
        Me.CheckBox117 = New System.Windows.Forms.CheckBox
        Me.CheckBox116 = New System.Windows.Forms.CheckBox
        Me.Label310 = New System.Windows.Forms.Label
        Me.ComboBox77 = New System.Windows.Forms.ComboBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.DDClite = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.Allgemein = New System.Windows.Forms.TabPage
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.Devices = New System.Windows.Forms.TabPage
        Me.DB_WOL = New System.Windows.Forms.Button
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.Label186 = New System.Windows.Forms.Label
        Me.ListView3 = New System.Windows.Forms.ListView
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.RDP.SuspendLayout()
        Me.ICA.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GeneralSession.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Wireless.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.Printing.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Local.SuspendLayout()
        Me.LPD.SuspendLayout()
        Me.SMB.SuspendLayout()
        Me.Options.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.Network.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox35.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Time.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Display.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputDevices.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.General3.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.General2.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.General.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TCX.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.Services.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.Troubleshooting.SuspendLayout()
        Me.DDClite.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.Allgemein.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.Devices.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Label159
        '
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.Name = "Label159"
        Me.ToolTip1.SetToolTip(Me.Label159, resources.GetString("Label159.ToolTip"))
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.Name = "Label155"
        Me.ToolTip1.SetToolTip(Me.Label155, resources.GetString("Label155.ToolTip"))
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.Name = "Label153"
        Me.ToolTip1.SetToolTip(Me.Label153, resources.GetString("Label153.ToolTip"))
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        Me.ToolTip1.SetToolTip(Me.Label31, resources.GetString("Label31.ToolTip"))
        '
        'Label195
        '
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.Name = "Label195"
        Me.ToolTip1.SetToolTip(Me.Label195, resources.GetString("Label195.ToolTip"))
        '
        'Label196
        '
        resources.ApplyResources(Me.Label196, "Label196")
        Me.Label196.Name = "Label196"
        Me.ToolTip1.SetToolTip(Me.Label196, resources.GetString("Label196.ToolTip"))
        '
        'Label197
        '
        resources.ApplyResources(Me.Label197, "Label197")
        Me.Label197.Name = "Label197"
        Me.ToolTip1.SetToolTip(Me.Label197, resources.GetString("Label197.ToolTip"))
        '
        'Label199
        '
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.Name = "Label199"
        Me.ToolTip1.SetToolTip(Me.Label199, resources.GetString("Label199.ToolTip"))
        '
        'Label200
        '
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.Name = "Label200"
        Me.ToolTip1.SetToolTip(Me.Label200, resources.GetString("Label200.ToolTip"))
        '
        'Label201
        '
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.Name = "Label201"
        Me.ToolTip1.SetToolTip(Me.Label201, resources.GetString("Label201.ToolTip"))
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.Name = "Label202"
        Me.ToolTip1.SetToolTip(Me.Label202, resources.GetString("Label202.ToolTip"))
        '
        'Label203
        '
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.Name = "Label203"
        Me.ToolTip1.SetToolTip(Me.Label203, resources.GetString("Label203.ToolTip"))
        '
        'Label204
        '
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.Name = "Label204"
        Me.ToolTip1.SetToolTip(Me.Label204, resources.GetString("Label204.ToolTip"))
        '
        'Label205
        '
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.Name = "Label205"
        Me.ToolTip1.SetToolTip(Me.Label205, resources.GetString("Label205.ToolTip"))
        '
        'Label206
        '
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.Name = "Label206"
        Me.ToolTip1.SetToolTip(Me.Label206, resources.GetString("Label206.ToolTip"))
        '
        'Label207
        '
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.Name = "Label207"
        Me.ToolTip1.SetToolTip(Me.Label207, resources.GetString("Label207.ToolTip"))
        '
        'Label208
        '
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.Name = "Label208"
        Me.ToolTip1.SetToolTip(Me.Label208, resources.GetString("Label208.ToolTip"))
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        Me.ToolTip1.SetToolTip(Me.Label18, resources.GetString("Label18.ToolTip"))
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.Name = "Label121"
        Me.ToolTip1.SetToolTip(Me.Label121, resources.GetString("Label121.ToolTip"))
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.Name = "Label120"
        Me.ToolTip1.SetToolTip(Me.Label120, resources.GetString("Label120.ToolTip"))
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.Name = "Label119"
        Me.ToolTip1.SetToolTip(Me.Label119, resources.GetString("Label119.ToolTip"))
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.Name = "Label104"
        Me.ToolTip1.SetToolTip(Me.Label104, resources.GetString("Label104.ToolTip"))
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        Me.ToolTip1.SetToolTip(Me.Label35, resources.GetString("Label35.ToolTip"))
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        Me.ToolTip1.SetToolTip(Me.Label26, resources.GetString("Label26.ToolTip"))
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        Me.ToolTip1.SetToolTip(Me.Label25, resources.GetString("Label25.ToolTip"))
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        Me.ToolTip1.SetToolTip(Me.Label24, resources.GetString("Label24.ToolTip"))
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        Me.ToolTip1.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip"))
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        Me.ToolTip1.SetToolTip(Me.Label22, resources.GetString("Label22.ToolTip"))
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        Me.ToolTip1.SetToolTip(Me.Label21, resources.GetString("Label21.ToolTip"))
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        Me.ToolTip1.SetToolTip(Me.Label20, resources.GetString("Label20.ToolTip"))
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        Me.ToolTip1.SetToolTip(Me.Label19, resources.GetString("Label19.ToolTip"))
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
    End Sub

End Class
