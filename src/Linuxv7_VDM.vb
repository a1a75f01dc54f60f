' Lets the user enter or edit one VDM connection entry, kept in the shared GlobalVar state. Load
' copies the entry at linux_vdm_idx into the controls when in edit mode. Button1 builds a fresh
' vdm from the controls and either appends it or replaces that slot, leaving a matching
' ListViewItem in GlobalVar.item1. Load, Button1 and Button2 all adjust linux_vdm_index so that an
' edit leaves it unchanged overall.
Imports System.Threading
Imports System.Globalization

Public Class Linuxv7_VDM
#Region "init Linux VDM form with its culture"
    Public Sub New()
        ' The UI culture is set before InitializeComponent so the controls load their text for the
        ' configured language.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(GlobalVar.guilanguage)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
#End Region

#Region "Button1"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Always +1; in edit mode this cancels the -1 done in Load, and in add mode it becomes the
        ' new entry's number.
        GlobalVar.linux_vdm_index += 1

        GlobalVar.v7vdm = New GlobalVar.vdm()

        GlobalVar.v7vdm.description = Me.vdmdescription.Text
        GlobalVar.v7vdm.host = Me.vdmhost.Text
        GlobalVar.v7vdm.port = Me.vdmport.Text
        GlobalVar.v7vdm.domain = Me.vdmdomain.Text
        GlobalVar.v7vdm.autoconnect = Me.vdmautoconnect.Checked
        GlobalVar.v7vdm.username = Me.vdmusername.Text
        GlobalVar.v7vdm.password = Me.vdmpassword.Text
        GlobalVar.v7vdm.fullscreen = Me.vdmfullscreen.Checked
        GlobalVar.v7vdm.desktop = Me.vdmdesktop.Text
        GlobalVar.v7vdm.desktopsize = Me.vdmdesksize.Text
        GlobalVar.v7vdm.ping = Me.vdmping.Checked
        GlobalVar.v7vdm.interactive = Me.vdminteractive.Checked
        GlobalVar.v7vdm.usessl = Me.vdmusessl.Checked
        GlobalVar.v7vdm.allmonitors = Me.vdmallmonitors.Checked
        GlobalVar.v7vdm.localcopy = Me.vdmlocalcopy.Checked

        If Not GlobalVar.linux_vdm_edit Then
            Dim lvi1 As System.Windows.Forms.ListViewItem = New ListViewItem(GlobalVar.linux_vdm_index & ".")
            lvi1.Checked = True
            ' Only new entries get a default name, for example "New3" when the index is 3.
            If GlobalVar.v7vdm.description = "" Then GlobalVar.v7vdm.description = "New" & GlobalVar.linux_vdm_index
            lvi1.SubItems.Add(GlobalVar.v7vdm.description)
            lvi1.SubItems.Add(GlobalVar.v7vdm.host)
            GlobalVar.item1 = lvi1
            GlobalVar.globalv7vdmArray.Add(GlobalVar.v7vdm)
        Else
            ' The list label is one-based, so slot 0 shows "1.".
            Dim lvi1 As System.Windows.Forms.ListViewItem = New ListViewItem((GlobalVar.linux_vdm_idx + 1) & ".")
            lvi1.Checked = True
            lvi1.SubItems.Add(GlobalVar.v7vdm.description)
            lvi1.SubItems.Add(GlobalVar.v7vdm.host)
            GlobalVar.item1 = lvi1
            GlobalVar.globalv7vdmArray.Item(GlobalVar.linux_vdm_idx) = GlobalVar.v7vdm
        End If

        ' Clearing the flag makes the next opening of the form start in add mode.
        GlobalVar.linux_vdm_edit = False

        Me.Close()

    End Sub
#End Region

#Region "Button2"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' In edit mode the index is raised again to undo the -1 from Load, since Button1 will not
        ' run.
        GlobalVar.Cancled = True
        If GlobalVar.linux_vdm_edit Then
            GlobalVar.linux_vdm_index += 1
        End If
        Me.Close()
    End Sub
#End Region

    Private Sub Linux_vdm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If GlobalVar.linux_vdm_edit Then
            ' Lowered so that the +1 in either button brings the count back to its value before
            ' the edit.
            GlobalVar.linux_vdm_index -= 1
            Dim _GlobalVar As GlobalVar.vdm

            _GlobalVar = CType(GlobalVar.globalv7vdmArray.Item(GlobalVar.linux_vdm_idx), GlobalVar.vdm)

            Me.vdmdescription.Text = _GlobalVar.description
            Me.vdmhost.Text = _GlobalVar.host
            Me.vdmport.Text = _GlobalVar.port
            Me.vdmdomain.Text = _GlobalVar.domain
            Me.vdmautoconnect.Checked = _GlobalVar.autoconnect
            Me.vdmusername.Text = _GlobalVar.username
            Me.vdmpassword.Text = _GlobalVar.password
            Me.vdmfullscreen.Checked = _GlobalVar.fullscreen
            Me.vdmdesktop.Text = _GlobalVar.desktop
            Me.vdmdesksize.Text = _GlobalVar.desktopsize
            Me.vdmusessl.Checked = _GlobalVar.usessl
            Me.vdminteractive.Checked = _GlobalVar.interactive
            Me.vdmallmonitors.Checked = _GlobalVar.allmonitors
            Me.vdmping.Checked = _GlobalVar.ping
            Me.vdmlocalcopy.Checked = _GlobalVar.localcopy

        End If
    End Sub

End Class
