' Creates or edits one ICA connection record kept in the shared globallicaArray list. In edit
' mode, Load copies the entry at linux_ica_idx into the controls. Saving builds a fresh ica from
' the controls, then either appends it or replaces that entry, and leaves a matching ListViewItem
' in item1. The shared counter linux_ica_index is lowered when an edit loads and raised again on
' save or cancel, so editing leaves it unchanged. The host and application fields are kept
' mutually exclusive through a prompt and the ica_app_host flag.
Imports System.Globalization
Imports System.Threading

Public Class Linux_ICA

	Public Sub New()
		' The UI culture must be set before InitializeComponent, because localized form resources
		' are read from CurrentUICulture while the controls are built.
		Thread.CurrentThread.CurrentUICulture = New CultureInfo(guilanguage)
		Me.InitializeComponent()
	End Sub

	''' <summary>
	''' True right after the host/application prompt has run, so clearing the other field does not
	''' open the prompt again from that field's own TextChanged handler.
	''' </summary>
	Dim ica_app_host As Boolean

	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

		Cancled = True
		' Undoes the decrement made in Load, so cancelling an edit leaves linux_ica_index where it
		' was.
		If linux_ica_edit = True Then
			linux_ica_index += 1
		End If
		Me.Close()

	End Sub

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

		Dim liitem As ListViewItem
		' When adding, this gives the new entry its number: an index of 3 becomes 4, giving the
		' item "4." and, if the description is empty, "New4". When editing, it only undoes the
		' decrement made in Load.
		linux_ica_index += 1
		lica = New ica

		'Füllen der Daten
		lica.browser = icabrowserip.Text
		lica.mfserver = icamfserver.Text
		lica.host = icahost.Text
		lica.application = icaapplication.Text
		lica.description = icadescription.Text
		lica.command = icacommand.Text
		lica.icon = icaicon.Text
		lica.autoconnect = icaautoconnect.Checked
		lica.reconnect = icareconnect.Text
		lica.encryption = icaencryption.Text
		lica.colors = icacolors.Text
		lica.fullscreen = icafullscreen.Checked
		lica.reducer = icareducer.Checked
		lica.bandwidth = icabandwidth.Checked
		lica.resolution = icaresolution.Text
		lica.linuxhttpbrowsing = icahttpbrowsing.Text
		lica.username = icausername.Text
		lica.password = icapassword.Text
		lica.domain = icadomain.Text
		lica.directory = icadirectory.Text
		lica.alternate = icaalternate.Checked
		lica.ping = icaping.Checked
		lica.sound = icasound.Checked
		lica.localcopy = icalocalcopy.Checked
		lica.showmenu = icashowstart.Checked
		lica.showdesktop = icashowdesktop.Checked
		lica.startmenutitel = icastartmenutitel.Text

		If linux_ica_edit = False Then
			'Hinzufügen in ListView
			liitem = New ListViewItem(linux_ica_index & ".")
			liitem.Checked = True
			If lica.description = "" Then
				lica.description = "New" & linux_ica_index
			End If
			liitem.SubItems.Add(lica.description)
			liitem.SubItems.Add(lica.host)
			liitem.SubItems.Add(lica.application)
			item1 = liitem

			'Hinzufügen in Array
			globallicaArray.Add(lica)

		Else

			'Bearbeiten in ListView
			liitem = New ListViewItem(linux_ica_idx + 1 & ".")
			liitem.Checked = True
			liitem.SubItems.Add(lica.description)
			liitem.SubItems.Add(lica.host)
			liitem.SubItems.Add(lica.application)
			item1 = liitem

			'Bearbeiten in Arrayliste
			globallicaArray.Item(linux_ica_idx) = lica

		End If
		linux_ica_edit = False
		Me.Close()

	End Sub

	Private Sub Linux_ICA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		Dim _ica As ica

		If linux_ica_edit = True Then
			linux_ica_index -= 1
			_ica = New ica
			_ica = CType(globallicaArray.Item(linux_ica_idx), ica)

			'Füllen der Daten
			icabrowserip.Text = _ica.browser
			icamfserver.Text = _ica.mfserver
			icahost.Text = _ica.host
			icaapplication.Text = _ica.application
			icadescription.Text = _ica.description
			icacommand.Text = _ica.command
			icaicon.Text = _ica.icon
			icaautoconnect.Checked = _ica.autoconnect
			icareconnect.Text = _ica.reconnect
			icaencryption.Text = _ica.encryption
			icacolors.Text = _ica.colors
			icafullscreen.Checked = _ica.fullscreen
			icareducer.Checked = _ica.reducer
			icabandwidth.Checked = _ica.bandwidth
			icaresolution.Text = _ica.resolution
			icahttpbrowsing.Text = _ica.linuxhttpbrowsing
			icausername.Text = _ica.username
			icapassword.Text = _ica.password
			icadomain.Text = _ica.domain
			icadirectory.Text = _ica.directory
			icaalternate.Checked = _ica.alternate
			icaping.Checked = _ica.ping
			icasound.Checked = _ica.sound
			icalocalcopy.Checked = _ica.localcopy
			icashowstart.Checked = _ica.showmenu
			icashowdesktop.Checked = _ica.showdesktop
			icastartmenutitel.Text = _ica.startmenutitel

		End If

	End Sub

	Private Sub icahost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icahost.TextChanged

		If Not icaapplication.Text = "" And ica_app_host = False Then
			Me.ICA_host_or_app()
			' The prompt's result is not checked: however the prompt is closed, the application
			' field is cleared and the host entry is kept.
			icaapplication.Text = ""
			ica_app_host = False
		End If

	End Sub

	Private Sub ICA_host_or_app()

		Dim newicaapphost As ICA_host_or_app
		Dim defresult As DialogResult

		newicaapphost = New ICA_host_or_app
		defresult = newicaapphost.ShowDialog

		If defresult = DialogResult.OK Then

		End If
		ica_app_host = True
		newicaapphost.Dispose()
		newicaapphost = Nothing

	End Sub

	Private Sub icaapplication_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles icaapplication.TextChanged

		If Not icahost.Text = "" And ica_app_host = False Then
			Me.ICA_host_or_app()
			icahost.Text = ""
			ica_app_host = False
		End If

	End Sub

End Class
