' Edits one ICA connection entry that is kept in the shared GlobalVar.globalicaArray. When
' GlobalVar.wtos_ica_edit is set, the load handler fills the controls from the entry at
' GlobalVar.wtos_ica_idx and turns encoded credentials back into text with the native NFuseDecode.
' Create reads every control into a fresh GlobalVar.ica and encodes the username and password when
' their boxes are checked. It then appends the entry or replaces the one at wtos_ica_idx, and
' leaves a matching ListViewItem in GlobalVar.item1 for the caller. The host and application
' fields are treated as alternatives, so typing in one while the other holds text clears the
' other.
Imports System.Globalization

Public Class WTOS_ICA
    Dim ica_app_host As Boolean

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(guilanguage)
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    'Create Item
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The index always rises here, and the load handler lowers it in edit mode. An add from 3
        ' therefore gives 4 with the label "4.", while an edit goes 3 to 2 on load and back to 3
        ' on save.
        GlobalVar.wtos_ica_index += 1
        ' A new object is built on every save, even in edit mode, so fields not read from the
        ' controls below take their defaults rather than the old entry's values.
        GlobalVar.i = New GlobalVar.ica
        GlobalVar.i.browser = icabrowserip.Text
        GlobalVar.i.host = icahost.Text
        GlobalVar.i.application = icaapplication.Text
        GlobalVar.i.description = icadescription.Text
        GlobalVar.i.command = icacommand.Text
        GlobalVar.i.icon = icaicon.Text
        GlobalVar.i.autoconnectwtos = icaautoconnect.Text
        GlobalVar.i.reconnect = icareconnect.Text
        GlobalVar.i.encryption = icaencryption.Text
        GlobalVar.i.colors = icacolors.Text
        GlobalVar.i.fullscreen = icafullscreen.Checked
        GlobalVar.i.unisession = icaunisession.Checked
        GlobalVar.i.logonmode = logonmode.Text
        GlobalVar.i.reducer = icareducer.Checked
        GlobalVar.i.bandwidth = icabandwidth.Checked
        GlobalVar.i.resolution = icaresolution.Text
        GlobalVar.i.httpbrowsing = icahttpbrowsing.Checked
        ' The encoded text is written back into the textbox itself, so the stored username and the
        ' box agree after saving.
        If encuser.Checked Then
            Dim req() As Byte
            Dim enc() As Byte
            Dim encoded As String
            Dim textEncoding As System.Text.Encoding = System.Text.Encoding.Default
            req = textEncoding.GetBytes(icausername.Text)
            ' New Byte(133) makes a zeroed 134-byte output buffer, and the input byte count is
            ' passed separately. Converting back with the same Encoding.Default and removing NUL
            ' characters drops the unused zero bytes at the end of the buffer.
            enc = New Byte(133) {}
            NFuseEncode(req, req.Length, enc)
            encoded = textEncoding.GetString(enc)
            icausername.Text = Replace(encoded, vbNullChar, "")
        End If
        GlobalVar.i.username = icausername.Text
        GlobalVar.i.encryptuser = encuser.Checked
        ' The password goes through the same encode, convert and NUL-strip steps as the username,
        ' using the same 134-byte buffer size.
        If encpass.Checked Then
            Dim req() As Byte
            Dim enc() As Byte
            Dim encoded As String
            Dim textEncoding As System.Text.Encoding = System.Text.Encoding.Default
            req = textEncoding.GetBytes(icapassword.Text)
            enc = New Byte(133) {}
            NFuseEncode(req, req.Length, enc)
            encoded = textEncoding.GetString(enc)
            icapassword.Text = Replace(encoded, vbNullChar, "")
        End If
        GlobalVar.i.password = icapassword.Text
        GlobalVar.i.encryptpass = encpass.Checked
        GlobalVar.i.domain = icadomain.Text
        GlobalVar.i.directory = icadirectory.Text
        GlobalVar.i.alternate = icaalternate.Checked
        GlobalVar.i.sessionreliability = icasessionreliability.Checked
        GlobalVar.i.unmapprinter = icaunmapprinter.Checked
        GlobalVar.i.unmapserial = icaunmapserial.Checked
        GlobalVar.i.smartcard = smartcard.Checked
        GlobalVar.i.mapusbdev = mapusbdev.Checked
        GlobalVar.i.mapusbunderz = mapunderz.Checked
        GlobalVar.i.disablesound = disablesound.Checked
        GlobalVar.i.unmapusb = icaUnmapUSB.Checked
        GlobalVar.i.keepalive = icakeepalive.Text
        ' When the box holds "0", mouseqtimer is not assigned and keeps whatever value a new
        ' GlobalVar.ica gives it.
        If icamouseqtimer.Text <> "0" Then
            GlobalVar.i.mouseqtimer = icamouseqtimer.Text
        End If
        GlobalVar.i.cheetah = icacheetah.Checked
        GlobalVar.i.appendname = icaappendname.Checked
        GlobalVar.i.icaoffscreen = icaoffscreen.Checked
        GlobalVar.i.branchrepeater = icabranchrepeater.Checked
        GlobalVar.i.unmapclip = icaunmapclip.Checked
        GlobalVar.i.fontsmoothing = icafontsmooth.Checked
        GlobalVar.i.localcopy = icalocalcopy.Checked
        If Not GlobalVar.wtos_ica_edit Then
            ' The label number comes from the already-incremented index. For example, index 4
            ' gives "4.", and an empty description becomes "New4".
            Dim newItem As New ListViewItem(CStr(GlobalVar.wtos_ica_index) & ".")
            newItem.Checked = True
            If GlobalVar.i.description = "" Then
                GlobalVar.i.description = "New" & CStr(GlobalVar.wtos_ica_index)
            End If
            newItem.SubItems.Add(GlobalVar.i.description)
            newItem.SubItems.Add(GlobalVar.i.host)
            newItem.SubItems.Add(GlobalVar.i.application)
            GlobalVar.item1 = newItem
            GlobalVar.globalicaArray.Add(GlobalVar.i)
        Else
            ' wtos_ica_idx is zero-based, so the label adds one. Position 0 is shown as "1.".
            Dim editItem As New ListViewItem(CStr(GlobalVar.wtos_ica_idx + 1) & ".")
            editItem.Checked = True
            editItem.SubItems.Add(GlobalVar.i.description)
            editItem.SubItems.Add(GlobalVar.i.host)
            editItem.SubItems.Add(GlobalVar.i.application)
            GlobalVar.item1 = editItem
            ' The replaced entry keeps its position in the array, so the list order does not
            ' change on edit.
            GlobalVar.globalicaArray(GlobalVar.wtos_ica_idx) = GlobalVar.i
        End If
        ' Clearing the flag makes the next opening of the form start as an add unless the caller
        ' sets it again.
        GlobalVar.wtos_ica_edit = False
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cancel leaves globalicaArray and item1 untouched. The caller can tell this close from a
        ' save by GlobalVar.Cancled.
        GlobalVar.Cancled = True
        ' Cancel raises the count again after an edit, undoing the decrement made on load.
        If GlobalVar.wtos_ica_edit Then
            GlobalVar.wtos_ica_index += 1
        End If
        Me.Close()
    End Sub

    Private Sub WTOS_ICA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If GlobalVar.wtos_ica_edit Then
            GlobalVar.wtos_ica_index -= 1
            ' CType throws InvalidCastException if the stored element is not a GlobalVar.ica.
            Dim entry As GlobalVar.ica = CType(GlobalVar.globalicaArray(GlobalVar.wtos_ica_idx), GlobalVar.ica)
            icabrowserip.Text = entry.browser
            icahost.Text = entry.host
            ' Setting these texts raises the TextChanged handlers. An entry that has both a host
            ' and an application will bring up the host-or-application dialog during load and
            ' clear the host.
            icaapplication.Text = entry.application
            icadescription.Text = entry.description
            icacommand.Text = entry.command
            icaicon.Text = entry.icon
            icaautoconnect.Text = entry.autoconnectwtos
            icareconnect.Text = entry.reconnect
            icaencryption.Text = entry.encryption
            icacolors.Text = entry.colors
            icafullscreen.Checked = entry.fullscreen
            icareducer.Checked = entry.reducer
            icabandwidth.Checked = entry.bandwidth
            icaresolution.Text = entry.resolution
            icahttpbrowsing.Checked = entry.httpbrowsing
            icaunisession.Checked = entry.unisession
            logonmode.Text = entry.logonmode
            icausername.Text = entry.username
            ' The username box is first set to the stored text and then, if that text is encoded,
            ' replaced by the decoded result. The decoding mirrors the encode path, with a
            ' 134-byte buffer and NUL characters removed.
            If entry.encryptuser Then
                Dim dec() As Byte
                Dim req() As Byte
                Dim textEncoding As System.Text.Encoding = System.Text.Encoding.Default
                req = textEncoding.GetBytes(entry.username)
                dec = New Byte(133) {}
                NFuseDecode(req, req.Length, dec)
                Dim decoded As String = textEncoding.GetString(dec)
                icausername.Text = Replace(decoded, vbNullChar, "")
            End If
            encuser.Checked = entry.encryptuser
            icapassword.Text = entry.password
            If entry.encryptpass Then
                Dim dec() As Byte
                Dim req() As Byte
                Dim textEncoding As System.Text.Encoding = System.Text.Encoding.Default
                req = textEncoding.GetBytes(entry.password)
                dec = New Byte(133) {}
                NFuseDecode(req, req.Length, dec)
                Dim decoded As String = textEncoding.GetString(dec)
                icapassword.Text = Replace(decoded, vbNullChar, "")
            End If
            encpass.Checked = entry.encryptpass
            icadomain.Text = entry.domain
            icadirectory.Text = entry.directory
            icaalternate.Checked = entry.alternate
            icasessionreliability.Checked = entry.sessionreliability
            icaunmapprinter.Checked = entry.unmapprinter
            icaunmapserial.Checked = entry.unmapserial
            smartcard.Checked = entry.smartcard
            mapusbdev.Checked = entry.mapusbdev
            mapunderz.Checked = entry.mapusbunderz
            disablesound.Checked = entry.disablesound
            icaUnmapUSB.Checked = entry.unmapusb
            icakeepalive.Text = entry.keepalive
            ' The saved value of an entry whose mouseqtimer was skipped on save is shown unchanged
            ' here.
            icamouseqtimer.Text = entry.mouseqtimer
            icacheetah.Checked = entry.cheetah
            icaappendname.Checked = entry.appendname
            icaoffscreen.Checked = entry.icaoffscreen
            icabranchrepeater.Checked = entry.branchrepeater
            icaunmapclip.Checked = entry.unmapclip
            icafontsmooth.Checked = entry.fontsmoothing
            icalocalcopy.Checked = entry.localcopy
        End If
    End Sub

    Private Sub icahost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahost.TextChanged
        ' ica_app_host stops the chain of events. Clearing the application text raises its own
        ' TextChanged, which sees the flag as True and does nothing. The flag is then reset to
        ' False for the next edit.
        If icaapplication.Text <> "" And Not ica_app_host Then
            Me.ICA_host_or_app()
            ' The dialog's result is not read, so the application text is cleared whatever the
            ' user picks.
            icaapplication.Text = ""
            ica_app_host = False
        End If
    End Sub

    Private Sub icaapplication_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icaapplication.TextChanged
        If icahost.Text <> "" And Not ica_app_host Then
            Me.ICA_host_or_app()
            icahost.Text = ""
            ica_app_host = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the host-or-application dialog modally and then sets ica_app_host. That flag must be
    ''' True before the caller clears the other field, so the nested TextChanged does not prompt
    ''' again.
    ''' </summary>
    Private Sub ICA_host_or_app()
        Dim dlg As New Global.Configuration_Generator.ICA_host_or_app
        dlg.ShowDialog()
        ica_app_host = True
        dlg.Dispose()
        dlg = Nothing
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        ' After an edit load this shows the decoded password. After Create with encoding checked,
        ' the box, and so this message, holds the encoded text.
        MessageBox.Show("The password is: " & icapassword.Text)
    End Sub

End Class
#Region "NFuse"
Partial Public Class WTOS_ICA
    Inherits System.Windows.Forms.Form
    <Runtime.InteropServices.DllImport("SysInfo.dll", EntryPoint:="crypt")> _
 Public Shared Function crypt(ByVal pw As String, ByVal f As Integer) As String
    End Function
    ''' <summary>
    ''' Callers pass the input bytes, their count and a buffer they allocated for the output. The
    ''' integer result is not checked by either path in this form.
    ''' </summary>
    <Runtime.InteropServices.DllImport("SysInfo.dll", EntryPoint:="NFuseEncode")> _
Public Shared Function NFuseEncode(ByVal InBuffer() As Byte, ByVal Length As Integer, ByVal OutBuffer() As Byte) As Integer
    End Function
    ''' <summary>
    ''' Decoding uses the same calling shape as NFuseEncode, with the output going into the caller's
    ''' zeroed 134-byte buffer.
    ''' </summary>
    <Runtime.InteropServices.DllImport("SysInfo.dll", EntryPoint:="NFuseDecode")> _
        Public Shared Function NFuseDecode(ByVal InBuffer() As Byte, ByVal Length As Integer, ByVal OutBuffer() As Byte) As Integer
    End Function
End Class
#End Region
