Partial Class Linuxv7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linuxv7))
        Me.ComboBox40.Items.AddRange(New Object() {resources.GetString("ComboBox40.Items"), resources.GetString("ComboBox40.Items1"), resources.GetString("ComboBox40.Items2"), resources.GetString("ComboBox40.Items3"), resources.GetString("ComboBox40.Items4"), resources.GetString("ComboBox40.Items5"), resources.GetString("ComboBox40.Items6"), resources.GetString("ComboBox40.Items7"), resources.GetString("ComboBox40.Items8"), resources.GetString("ComboBox40.Items9"), resources.GetString("ComboBox40.Items10"), resources.GetString("ComboBox40.Items11"), resources.GetString("ComboBox40.Items12"), resources.GetString("ComboBox40.Items13"), resources.GetString("ComboBox40.Items14"), resources.GetString("ComboBox40.Items15"), resources.GetString("ComboBox40.Items16"), resources.GetString("ComboBox40.Items17"), resources.GetString("ComboBox40.Items18"), resources.GetString("ComboBox40.Items19"), resources.GetString("ComboBox40.Items20"), resources.GetString("ComboBox40.Items21"), resources.GetString("ComboBox40.Items22"), resources.GetString("ComboBox40.Items23"), resources.GetString("ComboBox40.Items24"), resources.GetString("ComboBox40.Items25"), resources.GetString("ComboBox40.Items26"), resources.GetString("ComboBox40.Items27"), resources.GetString("ComboBox40.Items28"), resources.GetString("ComboBox40.Items29"), resources.GetString("ComboBox40.Items30"), resources.GetString("ComboBox40.Items31"), resources.GetString("ComboBox40.Items32"), resources.GetString("ComboBox40.Items33"), resources.GetString("ComboBox40.Items34"), resources.GetString("ComboBox40.Items35"), resources.GetString("ComboBox40.Items36"), resources.GetString("ComboBox40.Items37"), resources.GetString("ComboBox40.Items38"), resources.GetString("ComboBox40.Items39"), resources.GetString("ComboBox40.Items40"), resources.GetString("ComboBox40.Items41"), resources.GetString("ComboBox40.Items42"), resources.GetString("ComboBox40.Items43"), resources.GetString("ComboBox40.Items44"), resources.GetString("ComboBox40.Items45"), resources.GetString("ComboBox40.Items46"), resources.GetString("ComboBox40.Items47"), resources.GetString("ComboBox40.Items48"), resources.GetString("ComboBox40.Items49"), resources.GetString("ComboBox40.Items50"), resources.GetString("ComboBox40.Items51"), resources.GetString("ComboBox40.Items52"), resources.GetString("ComboBox40.Items53"), resources.GetString("ComboBox40.Items54"), resources.GetString("ComboBox40.Items55"), resources.GetString("ComboBox40.Items56"), resources.GetString("ComboBox40.Items57")})
        resources.ApplyResources(Me.ComboBox40, "ComboBox40")
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {resources.GetString("ComboBox45.Items"), resources.GetString("ComboBox45.Items1"), resources.GetString("ComboBox45.Items2"), resources.GetString("ComboBox45.Items3"), resources.GetString("ComboBox45.Items4"), resources.GetString("ComboBox45.Items5"), resources.GetString("ComboBox45.Items6"), resources.GetString("ComboBox45.Items7"), resources.GetString("ComboBox45.Items8")})
        resources.ApplyResources(Me.ComboBox45, "ComboBox45")
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {resources.GetString("ComboBox25.Items"), resources.GetString("ComboBox25.Items1"), resources.GetString("ComboBox25.Items2"), resources.GetString("ComboBox25.Items3"), resources.GetString("ComboBox25.Items4"), resources.GetString("ComboBox25.Items5"), resources.GetString("ComboBox25.Items6"), resources.GetString("ComboBox25.Items7"), resources.GetString("ComboBox25.Items8"), resources.GetString("ComboBox25.Items9"), resources.GetString("ComboBox25.Items10"), resources.GetString("ComboBox25.Items11"), resources.GetString("ComboBox25.Items12"), resources.GetString("ComboBox25.Items13"), resources.GetString("ComboBox25.Items14"), resources.GetString("ComboBox25.Items15"), resources.GetString("ComboBox25.Items16"), resources.GetString("ComboBox25.Items17"), resources.GetString("ComboBox25.Items18"), resources.GetString("ComboBox25.Items19"), resources.GetString("ComboBox25.Items20"), resources.GetString("ComboBox25.Items21"), resources.GetString("ComboBox25.Items22")})
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items"), resources.GetString("ComboBox14.Items1"), resources.GetString("ComboBox14.Items2"), resources.GetString("ComboBox14.Items3"), resources.GetString("ComboBox14.Items4"), resources.GetString("ComboBox14.Items5"), resources.GetString("ComboBox14.Items6"), resources.GetString("ComboBox14.Items7"), resources.GetString("ComboBox14.Items8"), resources.GetString("ComboBox14.Items9"), resources.GetString("ComboBox14.Items10"), resources.GetString("ComboBox14.Items11"), resources.GetString("ComboBox14.Items12"), resources.GetString("ComboBox14.Items13"), resources.GetString("ComboBox14.Items14"), resources.GetString("ComboBox14.Items15"), resources.GetString("ComboBox14.Items16"), resources.GetString("ComboBox14.Items17"), resources.GetString("ComboBox14.Items18"), resources.GetString("ComboBox14.Items19"), resources.GetString("ComboBox14.Items20"), resources.GetString("ComboBox14.Items21"), resources.GetString("ComboBox14.Items22"), resources.GetString("ComboBox14.Items23"), resources.GetString("ComboBox14.Items24"), resources.GetString("ComboBox14.Items25"), resources.GetString("ComboBox14.Items26"), resources.GetString("ComboBox14.Items27"), resources.GetString("ComboBox14.Items28"), resources.GetString("ComboBox14.Items29"), resources.GetString("ComboBox14.Items30"), resources.GetString("ComboBox14.Items31"), resources.GetString("ComboBox14.Items32"), resources.GetString("ComboBox14.Items33"), resources.GetString("ComboBox14.Items34"), resources.GetString("ComboBox14.Items35")})
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {resources.GetString("ComboBox18.Items"), resources.GetString("ComboBox18.Items1"), resources.GetString("ComboBox18.Items2"), resources.GetString("ComboBox18.Items3"), resources.GetString("ComboBox18.Items4"), resources.GetString("ComboBox18.Items5"), resources.GetString("ComboBox18.Items6"), resources.GetString("ComboBox18.Items7"), resources.GetString("ComboBox18.Items8"), resources.GetString("ComboBox18.Items9"), resources.GetString("ComboBox18.Items10"), resources.GetString("ComboBox18.Items11")})
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items")})
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {resources.GetString("ComboBox12.Items"), resources.GetString("ComboBox12.Items1"), resources.GetString("ComboBox12.Items2"), resources.GetString("ComboBox12.Items3"), resources.GetString("ComboBox12.Items4"), resources.GetString("ComboBox12.Items5"), resources.GetString("ComboBox12.Items6"), resources.GetString("ComboBox12.Items7"), resources.GetString("ComboBox12.Items8"), resources.GetString("ComboBox12.Items9")})
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {resources.GetString("ComboBox49.Items"), resources.GetString("ComboBox49.Items1"), resources.GetString("ComboBox49.Items2"), resources.GetString("ComboBox49.Items3"), resources.GetString("ComboBox49.Items4"), resources.GetString("ComboBox49.Items5"), resources.GetString("ComboBox49.Items6"), resources.GetString("ComboBox49.Items7")})
        resources.ApplyResources(Me.ComboBox49, "ComboBox49")
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {resources.GetString("ComboBox17.Items"), resources.GetString("ComboBox17.Items1"), resources.GetString("ComboBox17.Items2"), resources.GetString("ComboBox17.Items3"), resources.GetString("ComboBox17.Items4"), resources.GetString("ComboBox17.Items5"), resources.GetString("ComboBox17.Items6"), resources.GetString("ComboBox17.Items7"), resources.GetString("ComboBox17.Items8"), resources.GetString("ComboBox17.Items9"), resources.GetString("ComboBox17.Items10"), resources.GetString("ComboBox17.Items11"), resources.GetString("ComboBox17.Items12"), resources.GetString("ComboBox17.Items13"), resources.GetString("ComboBox17.Items14"), resources.GetString("ComboBox17.Items15"), resources.GetString("ComboBox17.Items16"), resources.GetString("ComboBox17.Items17"), resources.GetString("ComboBox17.Items18"), resources.GetString("ComboBox17.Items19"), resources.GetString("ComboBox17.Items20"), resources.GetString("ComboBox17.Items21"), resources.GetString("ComboBox17.Items22"), resources.GetString("ComboBox17.Items23"), resources.GetString("ComboBox17.Items24"), resources.GetString("ComboBox17.Items25"), resources.GetString("ComboBox17.Items26"), resources.GetString("ComboBox17.Items27"), resources.GetString("ComboBox17.Items28"), resources.GetString("ComboBox17.Items29"), resources.GetString("ComboBox17.Items30"), resources.GetString("ComboBox17.Items31"), resources.GetString("ComboBox17.Items32"), resources.GetString("ComboBox17.Items33"), resources.GetString("ComboBox17.Items34"), resources.GetString("ComboBox17.Items35"), resources.GetString("ComboBox17.Items36"), resources.GetString("ComboBox17.Items37"), resources.GetString("ComboBox17.Items38"), resources.GetString("ComboBox17.Items39"), resources.GetString("ComboBox17.Items40"), resources.GetString("ComboBox17.Items41"), resources.GetString("ComboBox17.Items42"), resources.GetString("ComboBox17.Items43"), resources.GetString("ComboBox17.Items44"), resources.GetString("ComboBox17.Items45"), resources.GetString("ComboBox17.Items46"), resources.GetString("ComboBox17.Items47"), resources.GetString("ComboBox17.Items48"), resources.GetString("ComboBox17.Items49"), resources.GetString("ComboBox17.Items50"), resources.GetString("ComboBox17.Items51"), resources.GetString("ComboBox17.Items52"), resources.GetString("ComboBox17.Items53"), resources.GetString("ComboBox17.Items54"), resources.GetString("ComboBox17.Items55"), resources.GetString("ComboBox17.Items56"), resources.GetString("ComboBox17.Items57"), resources.GetString("ComboBox17.Items58"), resources.GetString("ComboBox17.Items59"), resources.GetString("ComboBox17.Items60"), resources.GetString("ComboBox17.Items61"), resources.GetString("ComboBox17.Items62"), resources.GetString("ComboBox17.Items63"), resources.GetString("ComboBox17.Items64"), resources.GetString("ComboBox17.Items65"), resources.GetString("ComboBox17.Items66"), resources.GetString("ComboBox17.Items67"), resources.GetString("ComboBox17.Items68"), resources.GetString("ComboBox17.Items69"), resources.GetString("ComboBox17.Items70"), resources.GetString("ComboBox17.Items71"), resources.GetString("ComboBox17.Items72"), resources.GetString("ComboBox17.Items73"), resources.GetString("ComboBox17.Items74"), resources.GetString("ComboBox17.Items75"), resources.GetString("ComboBox17.Items76"), resources.GetString("ComboBox17.Items77"), resources.GetString("ComboBox17.Items78"), resources.GetString("ComboBox17.Items79"), resources.GetString("ComboBox17.Items80"), resources.GetString("ComboBox17.Items81"), resources.GetString("ComboBox17.Items82"), resources.GetString("ComboBox17.Items83"), resources.GetString("ComboBox17.Items84"), resources.GetString("ComboBox17.Items85"), resources.GetString("ComboBox17.Items86"), resources.GetString("ComboBox17.Items87"), resources.GetString("ComboBox17.Items88"), resources.GetString("ComboBox17.Items89")})
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1")})
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {resources.GetString("ComboBox10.Items"), resources.GetString("ComboBox10.Items1"), resources.GetString("ComboBox10.Items2"), resources.GetString("ComboBox10.Items3"), resources.GetString("ComboBox10.Items4"), resources.GetString("ComboBox10.Items5"), resources.GetString("ComboBox10.Items6"), resources.GetString("ComboBox10.Items7"), resources.GetString("ComboBox10.Items8"), resources.GetString("ComboBox10.Items9"), resources.GetString("ComboBox10.Items10"), resources.GetString("ComboBox10.Items11"), resources.GetString("ComboBox10.Items12"), resources.GetString("ComboBox10.Items13"), resources.GetString("ComboBox10.Items14"), resources.GetString("ComboBox10.Items15"), resources.GetString("ComboBox10.Items16"), resources.GetString("ComboBox10.Items17"), resources.GetString("ComboBox10.Items18"), resources.GetString("ComboBox10.Items19"), resources.GetString("ComboBox10.Items20"), resources.GetString("ComboBox10.Items21"), resources.GetString("ComboBox10.Items22"), resources.GetString("ComboBox10.Items23"), resources.GetString("ComboBox10.Items24"), resources.GetString("ComboBox10.Items25"), resources.GetString("ComboBox10.Items26"), resources.GetString("ComboBox10.Items27"), resources.GetString("ComboBox10.Items28"), resources.GetString("ComboBox10.Items29"), resources.GetString("ComboBox10.Items30"), resources.GetString("ComboBox10.Items31"), resources.GetString("ComboBox10.Items32"), resources.GetString("ComboBox10.Items33"), resources.GetString("ComboBox10.Items34"), resources.GetString("ComboBox10.Items35"), resources.GetString("ComboBox10.Items36"), resources.GetString("ComboBox10.Items37"), resources.GetString("ComboBox10.Items38"), resources.GetString("ComboBox10.Items39"), resources.GetString("ComboBox10.Items40"), resources.GetString("ComboBox10.Items41"), resources.GetString("ComboBox10.Items42"), resources.GetString("ComboBox10.Items43"), resources.GetString("ComboBox10.Items44"), resources.GetString("ComboBox10.Items45"), resources.GetString("ComboBox10.Items46"), resources.GetString("ComboBox10.Items47"), resources.GetString("ComboBox10.Items48"), resources.GetString("ComboBox10.Items49"), resources.GetString("ComboBox10.Items50"), resources.GetString("ComboBox10.Items51"), resources.GetString("ComboBox10.Items52")})
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {resources.GetString("ComboBox26.Items"), resources.GetString("ComboBox26.Items1"), resources.GetString("ComboBox26.Items2"), resources.GetString("ComboBox26.Items3"), resources.GetString("ComboBox26.Items4"), resources.GetString("ComboBox26.Items5"), resources.GetString("ComboBox26.Items6"), resources.GetString("ComboBox26.Items7"), resources.GetString("ComboBox26.Items8"), resources.GetString("ComboBox26.Items9"), resources.GetString("ComboBox26.Items10"), resources.GetString("ComboBox26.Items11")})
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.Name = "ComboBox26"
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        Me.ComboBox15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {resources.GetString("ComboBox15.Items"), resources.GetString("ComboBox15.Items1"), resources.GetString("ComboBox15.Items2"), resources.GetString("ComboBox15.Items3"), resources.GetString("ComboBox15.Items4"), resources.GetString("ComboBox15.Items5"), resources.GetString("ComboBox15.Items6"), resources.GetString("ComboBox15.Items7"), resources.GetString("ComboBox15.Items8"), resources.GetString("ComboBox15.Items9"), resources.GetString("ComboBox15.Items10"), resources.GetString("ComboBox15.Items11"), resources.GetString("ComboBox15.Items12"), resources.GetString("ComboBox15.Items13"), resources.GetString("ComboBox15.Items14"), resources.GetString("ComboBox15.Items15"), resources.GetString("ComboBox15.Items16"), resources.GetString("ComboBox15.Items17"), resources.GetString("ComboBox15.Items18"), resources.GetString("ComboBox15.Items19"), resources.GetString("ComboBox15.Items20"), resources.GetString("ComboBox15.Items21"), resources.GetString("ComboBox15.Items22"), resources.GetString("ComboBox15.Items23"), resources.GetString("ComboBox15.Items24"), resources.GetString("ComboBox15.Items25"), resources.GetString("ComboBox15.Items26"), resources.GetString("ComboBox15.Items27"), resources.GetString("ComboBox15.Items28"), resources.GetString("ComboBox15.Items29"), resources.GetString("ComboBox15.Items30"), resources.GetString("ComboBox15.Items31"), resources.GetString("ComboBox15.Items32"), resources.GetString("ComboBox15.Items33"), resources.GetString("ComboBox15.Items34"), resources.GetString("ComboBox15.Items35"), resources.GetString("ComboBox15.Items36"), resources.GetString("ComboBox15.Items37"), resources.GetString("ComboBox15.Items38"), resources.GetString("ComboBox15.Items39"), resources.GetString("ComboBox15.Items40"), resources.GetString("ComboBox15.Items41"), resources.GetString("ComboBox15.Items42"), resources.GetString("ComboBox15.Items43"), resources.GetString("ComboBox15.Items44"), resources.GetString("ComboBox15.Items45"), resources.GetString("ComboBox15.Items46"), resources.GetString("ComboBox15.Items47"), resources.GetString("ComboBox15.Items48"), resources.GetString("ComboBox15.Items49"), resources.GetString("ComboBox15.Items50"), resources.GetString("ComboBox15.Items51"), resources.GetString("ComboBox15.Items52"), resources.GetString("ComboBox15.Items53"), resources.GetString("ComboBox15.Items54"), resources.GetString("ComboBox15.Items55"), resources.GetString("ComboBox15.Items56"), resources.GetString("ComboBox15.Items57"), resources.GetString("ComboBox15.Items58"), resources.GetString("ComboBox15.Items59"), resources.GetString("ComboBox15.Items60"), resources.GetString("ComboBox15.Items61"), resources.GetString("ComboBox15.Items62"), resources.GetString("ComboBox15.Items63"), resources.GetString("ComboBox15.Items64"), resources.GetString("ComboBox15.Items65"), resources.GetString("ComboBox15.Items66"), resources.GetString("ComboBox15.Items67"), resources.GetString("ComboBox15.Items68"), resources.GetString("ComboBox15.Items69"), resources.GetString("ComboBox15.Items70"), resources.GetString("ComboBox15.Items71"), resources.GetString("ComboBox15.Items72"), resources.GetString("ComboBox15.Items73"), resources.GetString("ComboBox15.Items74"), resources.GetString("ComboBox15.Items75"), resources.GetString("ComboBox15.Items76"), resources.GetString("ComboBox15.Items77"), resources.GetString("ComboBox15.Items78"), resources.GetString("ComboBox15.Items79"), resources.GetString("ComboBox15.Items80"), resources.GetString("ComboBox15.Items81"), resources.GetString("ComboBox15.Items82"), resources.GetString("ComboBox15.Items83"), resources.GetString("ComboBox15.Items84"), resources.GetString("ComboBox15.Items85"), resources.GetString("ComboBox15.Items86"), resources.GetString("ComboBox15.Items87"), resources.GetString("ComboBox15.Items88"), resources.GetString("ComboBox15.Items89"), resources.GetString("ComboBox15.Items90"), resources.GetString("ComboBox15.Items91"), resources.GetString("ComboBox15.Items92"), resources.GetString("ComboBox15.Items93"), resources.GetString("ComboBox15.Items94"), resources.GetString("ComboBox15.Items95"), resources.GetString("ComboBox15.Items96"), resources.GetString("ComboBox15.Items97"), resources.GetString("ComboBox15.Items98"), resources.GetString("ComboBox15.Items99"), resources.GetString("ComboBox15.Items100"), resources.GetString("ComboBox15.Items101"), resources.GetString("ComboBox15.Items102"), resources.GetString("ComboBox15.Items103"), resources.GetString("ComboBox15.Items104"), resources.GetString("ComboBox15.Items105"), resources.GetString("ComboBox15.Items106"), resources.GetString("ComboBox15.Items107"), resources.GetString("ComboBox15.Items108"), resources.GetString("ComboBox15.Items109"), resources.GetString("ComboBox15.Items110"), resources.GetString("ComboBox15.Items111"), resources.GetString("ComboBox15.Items112"), resources.GetString("ComboBox15.Items113"), resources.GetString("ComboBox15.Items114"), resources.GetString("ComboBox15.Items115"), resources.GetString("ComboBox15.Items116"), resources.GetString("ComboBox15.Items117"), resources.GetString("ComboBox15.Items118"), resources.GetString("ComboBox15.Items119"), resources.GetString("ComboBox15.Items120"), resources.GetString("ComboBox15.Items121"), resources.GetString("ComboBox15.Items122"), resources.GetString("ComboBox15.Items123"), resources.GetString("ComboBox15.Items124"), resources.GetString("ComboBox15.Items125"), resources.GetString("ComboBox15.Items126"), resources.GetString("ComboBox15.Items127"), resources.GetString("ComboBox15.Items128"), resources.GetString("ComboBox15.Items129"), resources.GetString("ComboBox15.Items130"), resources.GetString("ComboBox15.Items131")})
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.Name = "ComboBox15"
        Me.Network.Controls.Add(Me.TabControl2)
        resources.ApplyResources(Me.Network, "Network")
        Me.Network.Name = "Network"
        Me.Network.UseVisualStyleBackColor = True
        Me.TabControl2.Controls.Add(Me.General)
        Me.TabControl2.Controls.Add(Me.Login)
        Me.TabControl2.Controls.Add(Me.VNC)
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.General.Controls.Add(Me.GroupBox11)
        Me.General.Controls.Add(Me.GroupBox14)
        Me.General.Controls.Add(Me.Label133)
        Me.General.Controls.Add(Me.TextBox51)
        resources.ApplyResources(Me.General, "General")
        Me.General.Name = "General"
        Me.General.UseVisualStyleBackColor = True
        Me.GroupBox11.Controls.Add(Me.CheckBox26)
        Me.GroupBox11.Controls.Add(Me.Label117)
        Me.GroupBox11.Controls.Add(Me.TextBox20)
        Me.GroupBox11.Controls.Add(Me.Label67)
        Me.GroupBox11.Controls.Add(Me.CheckBox19)
        Me.GroupBox11.Controls.Add(Me.Label65)
        Me.GroupBox11.Controls.Add(Me.Label5)
        Me.GroupBox11.Controls.Add(Me.ComboBox2)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.TextBox5)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3"), resources.GetString("ComboBox2.Items4")})
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.Name = "ComboBox2"
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        Me.GroupBox14.Controls.Add(Me.Label27)
        Me.GroupBox14.Controls.Add(Me.TextBox8)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        resources.ApplyResources(Me.TextBox51, "TextBox51")
        Me.TextBox51.Name = "TextBox51"
        Me.Login.Controls.Add(Me.GroupBox21)
        Me.Login.Controls.Add(Me.TextBox37)
        Me.Login.Controls.Add(Me.Label130)
        Me.Login.Controls.Add(Me.Label8)
        Me.Login.Controls.Add(Me.Label69)
        Me.Login.Controls.Add(Me.CheckBox220)
        Me.Login.Controls.Add(Me.CheckBox221)
        resources.ApplyResources(Me.Login, "Login")
        Me.Login.Name = "Login"
        Me.Login.UseVisualStyleBackColor = True
        Me.GroupBox21.Controls.Add(Me.TextBox48)
        Me.GroupBox21.Controls.Add(Me.Label148)
        Me.GroupBox21.Controls.Add(Me.TextBox30)
        Me.GroupBox21.Controls.Add(Me.TextBox26)
        Me.GroupBox21.Controls.Add(Me.TextBox12)
        Me.GroupBox21.Controls.Add(Me.TextBox6)
        Me.GroupBox21.Controls.Add(Me.Label54)
        Me.GroupBox21.Controls.Add(Me.CheckBox4)
        Me.GroupBox21.Controls.Add(Me.Label51)
        Me.GroupBox21.Controls.Add(Me.TextBox10)
        Me.GroupBox21.Controls.Add(Me.Label50)
        Me.GroupBox21.Controls.Add(Me.Label17)
        Me.GroupBox21.Controls.Add(Me.Label16)
        Me.GroupBox21.Controls.Add(Me.Label49)
        Me.GroupBox21.Controls.Add(Me.Label7)
        Me.GroupBox21.Controls.Add(Me.ComboBox47)
        Me.GroupBox21.Controls.Add(Me.Label104)
        Me.GroupBox21.Controls.Add(Me.TextBox38)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        resources.ApplyResources(Me.TextBox48, "TextBox48")
        Me.TextBox48.Name = "TextBox48"
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.Name = "Label148"
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.TextBox30.Name = "TextBox30"
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {resources.GetString("ComboBox47.Items"), resources.GetString("ComboBox47.Items1")})
        resources.ApplyResources(Me.ComboBox47, "ComboBox47")
        Me.ComboBox47.Name = "ComboBox47"
        resources.ApplyResources(Me.TextBox38, "TextBox38")
        Me.TextBox38.Name = "TextBox38"
        resources.ApplyResources(Me.TextBox37, "TextBox37")
        Me.TextBox37.Name = "TextBox37"
        resources.ApplyResources(Me.CheckBox220, "CheckBox220")
        Me.CheckBox220.Name = "CheckBox220"
        Me.CheckBox220.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox221, "CheckBox221")
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.UseVisualStyleBackColor = True
        Me.VNC.Controls.Add(Me.GroupBox12)
        resources.ApplyResources(Me.VNC, "VNC")
        Me.VNC.Name = "VNC"
        Me.VNC.UseVisualStyleBackColor = True
        Me.GroupBox12.Controls.Add(Me.Label126)
        Me.GroupBox12.Controls.Add(Me.Label127)
        Me.GroupBox12.Controls.Add(Me.Label128)
        Me.GroupBox12.Controls.Add(Me.CheckBox6)
        Me.GroupBox12.Controls.Add(Me.CheckBox10)
        Me.GroupBox12.Controls.Add(Me.Label129)
        Me.GroupBox12.Controls.Add(Me.TextBox36)
        Me.GroupBox12.Controls.Add(Me.CheckBox16)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        Me.TextBox36.Name = "TextBox36"
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        Me.Printing.Controls.Add(Me.TabControl4)
        resources.ApplyResources(Me.Printing, "Printing")
        Me.Printing.Name = "Printing"
        Me.Printing.UseVisualStyleBackColor = True
        Me.TabControl4.Controls.Add(Me.Local)
        Me.TabControl4.Controls.Add(Me.LPD)
        Me.TabControl4.Controls.Add(Me.JetDirect)
        Me.TabControl4.Controls.Add(Me.SMB)
        Me.TabControl4.Controls.Add(Me.ThinPrint)
        resources.ApplyResources(Me.TabControl4, "TabControl4")
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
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
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.TextBox31.Name = "TextBox31"
        resources.ApplyResources(Me.TextBox32, "TextBox32")
        Me.TextBox32.Name = "TextBox32"
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {resources.GetString("ComboBox30.Items"), resources.GetString("ComboBox30.Items1"), resources.GetString("ComboBox30.Items2"), resources.GetString("ComboBox30.Items3")})
        resources.ApplyResources(Me.ComboBox30, "ComboBox30")
        Me.ComboBox30.Name = "ComboBox30"
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        Me.LPD.Controls.Add(Me.CheckBox5)
        Me.LPD.Controls.Add(Me.Label9)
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
        resources.ApplyResources(Me.LPD, "LPD")
        Me.LPD.Name = "LPD"
        Me.LPD.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.Name = "Label125"
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.TextBox29.Name = "TextBox29"
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.TextBox28.Name = "TextBox28"
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox27.Name = "TextBox27"
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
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
        resources.ApplyResources(Me.JetDirect, "JetDirect")
        Me.JetDirect.Name = "JetDirect"
        Me.JetDirect.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox204, "TextBox204")
        Me.TextBox204.Name = "TextBox204"
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox202, "TextBox202")
        Me.TextBox202.Name = "TextBox202"
        resources.ApplyResources(Me.TextBox203, "TextBox203")
        Me.TextBox203.Name = "TextBox203"
        resources.ApplyResources(Me.CheckBox91, "CheckBox91")
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.UseVisualStyleBackColor = True
        Me.SMB.Controls.Add(Me.TextBox57)
        Me.SMB.Controls.Add(Me.TextBox56)
        Me.SMB.Controls.Add(Me.Label159)
        Me.SMB.Controls.Add(Me.Label153)
        Me.SMB.Controls.Add(Me.TextBox52)
        Me.SMB.Controls.Add(Me.Label154)
        Me.SMB.Controls.Add(Me.TextBox53)
        Me.SMB.Controls.Add(Me.TextBox54)
        Me.SMB.Controls.Add(Me.TextBox55)
        Me.SMB.Controls.Add(Me.CheckBox36)
        Me.SMB.Controls.Add(Me.Label155)
        Me.SMB.Controls.Add(Me.Label156)
        Me.SMB.Controls.Add(Me.Label157)
        Me.SMB.Controls.Add(Me.Label158)
        resources.ApplyResources(Me.SMB, "SMB")
        Me.SMB.Name = "SMB"
        Me.SMB.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox57, "TextBox57")
        Me.TextBox57.Name = "TextBox57"
        resources.ApplyResources(Me.TextBox56, "TextBox56")
        Me.TextBox56.Name = "TextBox56"
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.Name = "Label159"
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.Name = "Label153"
        resources.ApplyResources(Me.TextBox52, "TextBox52")
        Me.TextBox52.Name = "TextBox52"
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.Name = "Label154"
        resources.ApplyResources(Me.TextBox53, "TextBox53")
        Me.TextBox53.Name = "TextBox53"
        resources.ApplyResources(Me.TextBox54, "TextBox54")
        Me.TextBox54.Name = "TextBox54"
        resources.ApplyResources(Me.TextBox55, "TextBox55")
        Me.TextBox55.Name = "TextBox55"
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = True
        Me.ThinPrint.Controls.Add(Me.TextBox47)
        Me.ThinPrint.Controls.Add(Me.Label147)
        resources.ApplyResources(Me.ThinPrint, "ThinPrint")
        Me.ThinPrint.Name = "ThinPrint"
        Me.ThinPrint.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox47, "TextBox47")
        Me.TextBox47.Name = "TextBox47"
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.Name = "Label147"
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
        resources.ApplyResources(Me.Wireless, "Wireless")
        Me.Wireless.Name = "Wireless"
        Me.Wireless.UseVisualStyleBackColor = True
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {resources.GetString("ComboBox79.Items"), resources.GetString("ComboBox79.Items1"), resources.GetString("ComboBox79.Items2")})
        resources.ApplyResources(Me.ComboBox79, "ComboBox79")
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {resources.GetString("ComboBox7.Items"), resources.GetString("ComboBox7.Items1")})
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1"), resources.GetString("ComboBox6.Items2"), resources.GetString("ComboBox6.Items3")})
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2"), resources.GetString("ComboBox5.Items3"), resources.GetString("ComboBox5.Items4"), resources.GetString("ComboBox5.Items5"), resources.GetString("ComboBox5.Items6"), resources.GetString("ComboBox5.Items7"), resources.GetString("ComboBox5.Items8"), resources.GetString("ComboBox5.Items9"), resources.GetString("ComboBox5.Items10"), resources.GetString("ComboBox5.Items11"), resources.GetString("ComboBox5.Items12"), resources.GetString("ComboBox5.Items13")})
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.Name = "ComboBox5"
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.TextBox17.Name = "TextBox17"
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        Me.ICA.Controls.Add(Me.TabControl3)
        resources.ApplyResources(Me.ICA, "ICA")
        Me.ICA.Name = "ICA"
        Me.ICA.UseVisualStyleBackColor = True
        Me.TabControl3.Controls.Add(Me.GeneralICA)
        Me.TabControl3.Controls.Add(Me.ICA_Sessions)
        Me.TabControl3.Controls.Add(Me.ICA_Hotkeys)
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.GeneralICA.Controls.Add(Me.ComboBox94)
        Me.GeneralICA.Controls.Add(Me.Label150)
        Me.GeneralICA.Controls.Add(Me.ComboBox92)
        Me.GeneralICA.Controls.Add(Me.Label145)
        Me.GeneralICA.Controls.Add(Me.CheckBox31)
        Me.GeneralICA.Controls.Add(Me.Label119)
        Me.GeneralICA.Controls.Add(Me.CheckBox30)
        Me.GeneralICA.Controls.Add(Me.Label118)
        Me.GeneralICA.Controls.Add(Me.CheckBox25)
        Me.GeneralICA.Controls.Add(Me.Label112)
        Me.GeneralICA.Controls.Add(Me.CheckBox9)
        Me.GeneralICA.Controls.Add(Me.Label13)
        Me.GeneralICA.Controls.Add(Me.ComboBox19)
        Me.GeneralICA.Controls.Add(Me.ComboBox20)
        Me.GeneralICA.Controls.Add(Me.TextBox21)
        Me.GeneralICA.Controls.Add(Me.ComboBox21)
        Me.GeneralICA.Controls.Add(Me.ComboBox22)
        Me.GeneralICA.Controls.Add(Me.Label45)
        Me.GeneralICA.Controls.Add(Me.Label46)
        Me.GeneralICA.Controls.Add(Me.Label47)
        Me.GeneralICA.Controls.Add(Me.Label48)
        Me.GeneralICA.Controls.Add(Me.ComboBox23)
        Me.GeneralICA.Controls.Add(Me.Label52)
        Me.GeneralICA.Controls.Add(Me.Label53)
        Me.GeneralICA.Controls.Add(Me.Label31)
        Me.GeneralICA.Controls.Add(Me.CheckBox3)
        Me.GeneralICA.Controls.Add(Me.Label32)
        Me.GeneralICA.Controls.Add(Me.Label43)
        Me.GeneralICA.Controls.Add(Me.Label33)
        Me.GeneralICA.Controls.Add(Me.ComboBox3)
        Me.GeneralICA.Controls.Add(Me.CheckBox11)
        Me.GeneralICA.Controls.Add(Me.Label682)
        Me.GeneralICA.Controls.Add(Me.Label6)
        Me.GeneralICA.Controls.Add(Me.TextBox317)
        Me.GeneralICA.Controls.Add(Me.ComboBox8)
        Me.GeneralICA.Controls.Add(Me.TextBox11)
        Me.GeneralICA.Controls.Add(Me.TextBox13)
        Me.GeneralICA.Controls.Add(Me.Label681)
        Me.GeneralICA.Controls.Add(Me.TextBox4)
        Me.GeneralICA.Controls.Add(Me.Label680)
        Me.GeneralICA.Controls.Add(Me.Label361)
        Me.GeneralICA.Controls.Add(Me.ComboBox4)
        resources.ApplyResources(Me.GeneralICA, "GeneralICA")
        Me.GeneralICA.Name = "GeneralICA"
        Me.GeneralICA.UseVisualStyleBackColor = True
        Me.ComboBox94.FormattingEnabled = True
        Me.ComboBox94.Items.AddRange(New Object() {resources.GetString("ComboBox94.Items"), resources.GetString("ComboBox94.Items1")})
        resources.ApplyResources(Me.ComboBox94, "ComboBox94")
        Me.ComboBox94.Name = "ComboBox94"
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.Name = "Label150"
        Me.ComboBox92.FormattingEnabled = True
        Me.ComboBox92.Items.AddRange(New Object() {resources.GetString("ComboBox92.Items"), resources.GetString("ComboBox92.Items1"), resources.GetString("ComboBox92.Items2")})
        resources.ApplyResources(Me.ComboBox92, "ComboBox92")
        Me.ComboBox92.Name = "ComboBox92"
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {resources.GetString("ComboBox19.Items"), resources.GetString("ComboBox19.Items1"), resources.GetString("ComboBox19.Items2"), resources.GetString("ComboBox19.Items3"), resources.GetString("ComboBox19.Items4"), resources.GetString("ComboBox19.Items5")})
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {resources.GetString("ComboBox20.Items"), resources.GetString("ComboBox20.Items1"), resources.GetString("ComboBox20.Items2"), resources.GetString("ComboBox20.Items3")})
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.Name = "ComboBox20"
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.TextBox21.Name = "TextBox21"
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {resources.GetString("ComboBox21.Items"), resources.GetString("ComboBox21.Items1")})
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {resources.GetString("ComboBox22.Items"), resources.GetString("ComboBox22.Items1"), resources.GetString("ComboBox22.Items2"), resources.GetString("ComboBox22.Items3")})
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {resources.GetString("ComboBox23.Items"), resources.GetString("ComboBox23.Items1"), resources.GetString("ComboBox23.Items2"), resources.GetString("ComboBox23.Items3"), resources.GetString("ComboBox23.Items4"), resources.GetString("ComboBox23.Items5"), resources.GetString("ComboBox23.Items6"), resources.GetString("ComboBox23.Items7"), resources.GetString("ComboBox23.Items8"), resources.GetString("ComboBox23.Items9"), resources.GetString("ComboBox23.Items10"), resources.GetString("ComboBox23.Items11"), resources.GetString("ComboBox23.Items12"), resources.GetString("ComboBox23.Items13"), resources.GetString("ComboBox23.Items14"), resources.GetString("ComboBox23.Items15"), resources.GetString("ComboBox23.Items16"), resources.GetString("ComboBox23.Items17"), resources.GetString("ComboBox23.Items18"), resources.GetString("ComboBox23.Items19"), resources.GetString("ComboBox23.Items20"), resources.GetString("ComboBox23.Items21"), resources.GetString("ComboBox23.Items22"), resources.GetString("ComboBox23.Items23"), resources.GetString("ComboBox23.Items24"), resources.GetString("ComboBox23.Items25")})
        resources.ApplyResources(Me.ComboBox23, "ComboBox23")
        Me.ComboBox23.Name = "ComboBox23"
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2")})
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        resources.ApplyResources(Me.TextBox317, "TextBox317")
        Me.TextBox317.Name = "TextBox317"
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {resources.GetString("ComboBox8.Items"), resources.GetString("ComboBox8.Items1"), resources.GetString("ComboBox8.Items2")})
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.Name = "ComboBox8"
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox13.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("TextBox13.AutoCompleteCustomSource")})
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2")})
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.Name = "ComboBox4"
        Me.ICA_Sessions.Controls.Add(Me.Edit_Linux_ICA)
        Me.ICA_Sessions.Controls.Add(Me.Remove)
        Me.ICA_Sessions.Controls.Add(Me.Add)
        Me.ICA_Sessions.Controls.Add(Me.ListView1)
        resources.ApplyResources(Me.ICA_Sessions, "ICA_Sessions")
        Me.ICA_Sessions.Name = "ICA_Sessions"
        Me.ICA_Sessions.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Edit_Linux_ICA, "Edit_Linux_ICA")
        Me.Edit_Linux_ICA.Name = "Edit_Linux_ICA"
        Me.Edit_Linux_ICA.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Remove, "Remove")
        Me.Remove.Name = "Remove"
        Me.Remove.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Add, "Add")
        Me.Add.Name = "Add"
        Me.Add.UseVisualStyleBackColor = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListView1.FullRowSelect = True
        resources.ApplyResources(Me.ListView1, "ListView1")
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details

    End Sub

End Class
