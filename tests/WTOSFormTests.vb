Imports System.Reflection

''' <summary>
''' The WTOS editor as the selection window opens it (also as Xenith): its layout in both modes,
''' its ICA and RDP session lists with their dialogs, and the handlers that fill its fields.
''' </summary>
Public Class WTOSFormTests

    ''' <summary>A new editor, in Xenith mode or not, as the selection window opens it.</summary>
    Private Shared Function Open(ByVal xenith As Boolean) As WTOS
        Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\\BelteNex\\ConfGen")
            k.SetValue("NoAutoUpdate", "1")
            k.SetValue("UseWizard", "0")
        End Using
        GlobalVar.guilanguage = "en-US"
        GlobalVar.showsplash = False
        GlobalVar.newconfig = False
        GlobalVar.Cancled = False
        My.Forms.WTOS = Nothing
        Dim choose As Auswahl = My.Forms.Auswahl
        choose.Show()
        choose.use_wizard.Checked = False
        GlobalVar.wizard_active = False
        If xenith Then choose.RadioButton7.Checked = True Else choose.RadioButton1.Checked = True
        choose.OK_Button.PerformClick()
        Assert.True(choose.IsDisposed)
        GlobalVar.xenith_used = False
        Return My.Forms.WTOS
    End Function

    Private Shared Function Field(ByVal f As WTOS, ByVal name As String) As Object
        Return GetType(WTOS).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>
    ''' Walks every tab as a user clicks through them: no two visible controls of a container
    ''' overlap, and every visible label, button, group and tab says something.
    ''' </summary>
    Private Shared Sub CheckLayout(ByVal parent As Control, ByVal faults As List(Of String))
        If TypeOf parent Is TabControl Then
            For Each page As TabPage In CType(parent, TabControl).TabPages
                CType(parent, TabControl).SelectedTab = page
                Application.DoEvents()
                If page.Text = "" Then faults.Add(page.Name & " has no text")
                CheckLayout(page, faults)
            Next
            Return
        End If
        Dim shown As New List(Of Control)
        For Each c As Control In parent.Controls
            If c.Visible And c.Name <> "" Then shown.Add(c)
        Next
        For i As Integer = 0 To shown.Count - 1
            Dim c As Control = shown(i)
            If (TypeOf c Is Label Or TypeOf c Is Button Or TypeOf c Is GroupBox) And c.Text = "" Then faults.Add(c.Name & " has no text")
            For j As Integer = i + 1 To shown.Count - 1
                If c.Bounds.IntersectsWith(shown(j).Bounds) Then faults.Add(c.Name & " overlaps " & shown(j).Name)
            Next
            CheckLayout(c, faults)
        Next
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub OpensFromTheSelectionWindowReadableWithoutOverlap(ByVal xenith As Boolean)
        Dim f As WTOS = Open(xenith)
        Assert.True(f.Visible)
        If xenith Then
            Assert.Equal("Wyse Xenith", f.Text)
            Assert.False(f.TabControl1.TabPages.Contains(f.DDClite))
            Assert.False(f.CheckBox1.Visible)
        Else
            Assert.Equal("WTOS - wnos.ini configuration", f.Text)
            Assert.Equal(16, f.TabControl1.TabPages.Count)
        End If
        Dim faults As New List(Of String)
        CheckLayout(f, faults)
        Assert.Empty(faults)
        f.Close()
    End Sub

    ''' <summary>Answers the next ICA session dialog: what fill does, then OK (Button2).</summary>
    Private Shared Sub AnswerIca(ByVal fill As Action(Of WTOS_ICA))
        Modal.Expect(Of WTOS_ICA)(Sub(d)
                                      fill(d)
                                      d.Button2.PerformClick()
                                  End Sub)
    End Sub

    Private Shared Sub AnswerRdp(ByVal fill As Action(Of WTOS_RDP))
        Modal.Expect(Of WTOS_RDP)(Sub(d)
                                      fill(d)
                                      d.Button1.PerformClick()
                                  End Sub)
    End Sub

    ''' <summary>The session lists' buttons work on their shown tab, as a user clicks them there.</summary>
    Private Shared Sub ShowIcaSessions(ByVal f As WTOS)
        f.TabControl1.SelectedTab = f.ICA
        f.TabControl5.SelectedTab = f.TabPage6
    End Sub

    Private Shared Sub ClickRow(ByVal lv As ListView, ByVal row As Integer)
        lv.Items(row).Selected = True
        lv.Items(row).Focused = True
    End Sub

    Private Shared Function Encoded(ByVal plain As String) As String
        Dim bytes As Byte() = System.Text.Encoding.Default.GetBytes(plain)
        Dim output(133) As Byte
        WTOS_ICA.NFuseEncode(bytes, bytes.Length, output)
        Return Replace(System.Text.Encoding.Default.GetString(output), vbNullChar, "")
    End Function

    ''' <summary>
    ''' Two ICA sessions added (the second with an encoded user name), the second edited (its
    ''' dialog shows the user name decoded, a cancelled edit leaves it encoded), the first removed:
    ''' row i of the list and entry i of the array stay the same session. A cancelled add numbers
    ''' nothing.
    ''' </summary>
    <Fact>
    Public Sub IcaSessionsAddEditRemoveKeepListAndArrayInStep()
        Dim f As WTOS = Open(False)
        GlobalVar.globalicaArray.Clear()
        GlobalVar.wtos_ica_index = 0
        ShowIcaSessions(f)
        Dim shownUser As String = Nothing
        AnswerIca(Sub(d)
                      d.icadescription.Text = "Desktop"
                      d.icahost.Text = "xa1"
                  End Sub)
        f.Button9.PerformClick()
        AnswerIca(Sub(d)
                      d.icadescription.Text = "Mail"
                      d.icaapplication.Text = "Mailer"
                      d.icausername.Text = "alice"
                      d.encuser.Checked = True
                  End Sub)
        f.Button9.PerformClick()
        Assert.Equal(2, f.ListView2.Items.Count)
        Dim mail As GlobalVar.ica = CType(GlobalVar.globalicaArray(1), GlobalVar.ica)
        Assert.Equal(Encoded("alice"), mail.username)
        Assert.NotEqual("alice", mail.username)

        ClickRow(f.ListView2, 1)
        AnswerIca(Sub(d)
                      shownUser = d.icausername.Text
                      d.icadescription.Text = "Mail 2"
                  End Sub)
        f.Edit_WTOS_ICA.PerformClick()
        Assert.Equal("alice", shownUser)
        Assert.Equal(Encoded("alice"), CType(GlobalVar.globalicaArray(1), GlobalVar.ica).username)
        Assert.Equal("Mail 2", f.ListView2.Items(1).SubItems(1).Text)
        Assert.Equal("Mail 2", CType(GlobalVar.globalicaArray(1), GlobalVar.ica).description)
        ClickRow(f.ListView2, 1)
        Modal.Expect(Of WTOS_ICA)(Sub(d) d.Button1.PerformClick())
        f.Edit_WTOS_ICA.PerformClick()
        Assert.Equal(Encoded("alice"), CType(GlobalVar.globalicaArray(1), GlobalVar.ica).username)

        ClickRow(f.ListView2, 0)
        f.Button7.PerformClick()
        Assert.Equal(1, f.ListView2.Items.Count)
        Assert.Equal(1, GlobalVar.globalicaArray.Count)
        Assert.Equal("Mail 2", f.ListView2.Items(0).SubItems(1).Text)
        Assert.Equal("Mailer", CType(GlobalVar.globalicaArray(0), GlobalVar.ica).application)

        Modal.Expect(Of WTOS_ICA)(Sub(d) d.Button1.PerformClick())
        f.Button9.PerformClick()
        AnswerIca(Sub(d) d.icahost.Text = "xa2")
        f.Button9.PerformClick()
        Assert.Equal("2.", f.ListView2.Items(1).Text)
        Assert.Equal("New2", f.ListView2.Items(1).SubItems(1).Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' A host and a published application exclude each other: entering the second shows
    ''' ICA_host_or_app and empties the first.
    ''' </summary>
    <Fact>
    Public Sub IcaHostAndApplicationExcludeEachOther()
        Dim f As WTOS = Open(False)
        ShowIcaSessions(f)
        Dim host As String = Nothing
        ' The notice is modal inside the session dialog: it comes up from the dialog's own message
        ' loop (BeginInvoke), where the next expectation answers it.
        Modal.Expect(Of WTOS_ICA)(Sub(d)
                                      d.icahost.Text = "xa1"
                                      d.BeginInvoke(New MethodInvoker(Sub()
                                                                          d.icaapplication.Text = "Mailer"
                                                                          host = d.icahost.Text
                                                                          d.Button2.PerformClick()
                                                                      End Sub))
                                  End Sub)
        Dim noticed As Boolean = False
        Modal.Expect(Of ICA_host_or_app)(Sub(n)
                                             noticed = True
                                             n.Button1.PerformClick()
                                         End Sub)
        f.Button9.PerformClick()
        Assert.True(noticed)
        Assert.Equal("", host)
        Dim last As GlobalVar.ica = CType(GlobalVar.globalicaArray(GlobalVar.globalicaArray.Count - 1), GlobalVar.ica)
        Assert.Equal("Mailer", last.application)
        Assert.Equal("", last.host)
        f.Close()
    End Sub

    ''' <summary>
    ''' An RDP session added with an encoded password, a second added and edited in its dialog
    ''' (which shows the password decoded), a cancelled edit changing nothing, not even the encoded
    ''' password, the first removed while the second has the focus.
    ''' </summary>
    <Fact>
    Public Sub RdpSessionsAddEditRemoveKeepListAndArrayInStep()
        Dim f As WTOS = Open(False)
        GlobalVar.globalrdpArray.Clear()
        GlobalVar.wtos_rdp_index = 0
        f.TabControl1.SelectedTab = f.RDP
        AnswerRdp(Sub(d)
                      d.Description.Text = "Terminal server"
                      d.Host.Text = "ts1"
                      d.Password.Text = "secret"
                      d.encpass.Checked = True
                  End Sub)
        f.Button3.PerformClick()
        AnswerRdp(Sub(d)
                      d.Description.Text = "Backup"
                      d.Host.Text = "ts2"
                  End Sub)
        f.Button3.PerformClick()
        Assert.Equal(Encoded("secret"), CType(GlobalVar.globalrdpArray(0), GlobalVar.rdp).password)

        Dim shownPassword As String = Nothing
        ClickRow(f.ListView1, 0)
        AnswerRdp(Sub(d)
                      shownPassword = d.Password.Text
                      d.Host.Text = "ts9"
                  End Sub)
        f.Edit_WTOS_RDP.PerformClick()
        Assert.Equal("secret", shownPassword)
        Assert.Equal("ts9", f.ListView1.Items(0).SubItems(2).Text)
        Assert.Equal("ts9", CType(GlobalVar.globalrdpArray(0), GlobalVar.rdp).host)

        ClickRow(f.ListView1, 0)
        Modal.Expect(Of WTOS_RDP)(Sub(d)
                                      d.Host.Text = "changed"
                                      d.Button2.PerformClick()
                                  End Sub)
        f.Edit_WTOS_RDP.PerformClick()
        Assert.Equal("ts9", f.ListView1.Items(0).SubItems(2).Text)
        Assert.Equal("ts9", CType(GlobalVar.globalrdpArray(0), GlobalVar.rdp).host)
        Assert.Equal(Encoded("secret"), CType(GlobalVar.globalrdpArray(0), GlobalVar.rdp).password)

        ClickRow(f.ListView1, 0)
        ' A ctrl-click that selects the second row and one that unselects it leave it focused.
        f.ListView1.Items(1).Focused = True
        f.Button5.PerformClick()
        Assert.Equal(1, f.ListView1.Items.Count)
        Assert.Equal("Backup", f.ListView1.Items(0).SubItems(1).Text)
        Assert.Equal("Backup", CType(GlobalVar.globalrdpArray(0), GlobalVar.rdp).description)
        f.Close()
    End Sub

    ''' <summary>The file server field reaches its form field, as the other General fields do.</summary>
    <Fact>
    Public Sub FileServerFieldReachesItsFormField()
        Dim f As WTOS = Open(False)
        f.TextBox1.Text = "fs1"
        Assert.Equal("fs1", Field(f, "fileserver"))
        f.TextBox1.Text = ""
        Assert.Equal("", Field(f, "fileserver"))
        f.Close()
    End Sub

    ''' <summary>The colour dialog's OK button (it has no AcceptButton).</summary>
    Private Shared Sub ClickOK(ByVal d As Form)
        Dim pending As New Queue(Of Control)(New Control() {d})
        While pending.Count > 0
            Dim c As Control = pending.Dequeue()
            If TypeOf c Is Button AndAlso c.Text = "OK" Then
                CType(c, Button).PerformClick()
                Return
            End If
            For Each child As Control In c.Controls
                pending.Enqueue(child)
            Next
        End While
    End Sub

    ''' <summary>
    ''' Each gray colour picker fills the box beside it with a gray "R G B"; a colour that is not
    ''' gray is refused with a message and leaves the box.
    ''' </summary>
    <Theory>
    <InlineData("Button1", "TextBox111")>
    <InlineData("Button4", "TextBox110")>
    <InlineData("Button6", "TextBox112")>
    Public Sub GrayPickersFillTheirBox(ByVal picker As String, ByVal box As String)
        Dim f As WTOS = Open(True)
        f.TabControl1.SelectedTab = f.General3
        Dim button As Button = CType(f.Controls.Find(picker, True)(0), Button)
        Dim target As TextBox = CType(f.Controls.Find(box, True)(0), TextBox)
        f.ColorDialog1.Color = System.Drawing.Color.FromArgb(120, 120, 120)
        Modal.Expect(Function(d) d.GetType().Name = "DialogForm", AddressOf ClickOK)
        button.PerformClick()
        Assert.Equal("120 120 120", target.Text)

        f.ColorDialog1.Color = System.Drawing.Color.FromArgb(200, 10, 10)
        Modal.Messages.Clear()
        Modal.Expect(Function(d) d.GetType().Name = "DialogForm", AddressOf ClickOK)
        Modal.ExpectMessage()
        button.PerformClick()
        Assert.Equal(1, Modal.Messages.Count)
        Assert.Equal("120 120 120", target.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramAndItsVersion()
        Dim f As WTOS = Open(False)
        Dim shown As String = Nothing
        Modal.Expect(Of Über)(Sub(a)
                                  shown = a.RichTextBox1.Text
                                  a.Schliessen.PerformClick()
                              End Sub)
        f.AboutToolStripMenuItem.PerformClick()
        Assert.Contains(GetType(WTOS).Assembly.GetName().Version.ToString(), shown)
        f.Close()
    End Sub
End Class
