' Event handlers for this form's menu and two serial-setting combo boxes. Opening a configuration
' raises opendialog and GlobalVar.newconfig around Clear_all(), then lowers them before
' LinuxV7_Read(). The two display items read a file into a string and show it in a modal dialog:
' either the file picked in OpenFileDialog1 or the file at ausgabe after generate(). The combo
' handlers fill empty companion boxes with defaults unless newconfig is set, then store the chosen
' value in a field.
Imports System.IO

Partial Public Class Linuxv7
    Inherits System.Windows.Forms.Form

    'Neue Konfigurationsdatei oeffnen
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        opendialog = True

        ' Both flags stay True only while Clear_all runs. The combo handlers skip their defaulting
        ' while newconfig is True, so any SelectedIndexChanged fired by clearing leaves the boxes
        ' empty.
        GlobalVar.newconfig = True
        Clear_all()
        opendialog = False
        GlobalVar.newconfig = False
        Call LinuxV7_Read()

    End Sub
    Private Sub DisplayLoadedFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayLoadedFileToolStripMenuItem.Click
        ' Shows content only when readfile is True. The path is OpenFileDialog1's last FileName.
        If readfile = True Then
            Dim sr As New System.IO.StreamReader(OpenFileDialog1.FileName)
            Dim content As String
            content = sr.ReadToEnd
            sr.Close()
            Dim Ergebnis As DialogResult
            Dim displayread As New Display_opened_file(content)

            Ergebnis = displayread.ShowDialog
            If (Ergebnis = DialogResult.OK) Then

                ' There was no result to evaluate
            End If

        Else
            ' Only "en-US" and "de" get a message. Any other guilanguage value shows nothing.
            If GlobalVar.guilanguage = "en-US" Then
                MessageBox.Show("No file has been opened")
            End If
            If GlobalVar.guilanguage = "de" Then
                MessageBox.Show("Es wurde keine Datei geöffnet")

            End If
        End If


    End Sub
    Private Sub DisplayGeneratedFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayGeneratedFileToolStripMenuItem.Click
        ' Both flags are set before generate() and cleared after the dialog closes. The text shown
        ' is whatever file sits at ausgabe once generate() returns.
        displayconf = True
        GlobalVar.displaywlx = True

        generate()
        Dim sr As New StreamReader(ausgabe)

        Dim content As String
        content = sr.ReadToEnd
        sr.Close()

        Dim Ergebnis As DialogResult
        Dim displaygen As New Display_configured_file(content)

        Ergebnis = displaygen.ShowDialog
        If (Ergebnis = DialogResult.OK) Then

            ' There was no result to evaluate
        End If


        displayconf = False
        GlobalVar.displaywlx = False
    End Sub
    Private Sub ComboBox38_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox38.SelectedIndexChanged
        ' For example, picking a size while ComboBox34 through ComboBox37 are empty sets them to
        ' COM1, 9600, None and 1.
        If GlobalVar.newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
            If ComboBox35.Text = "" Then
                ComboBox35.Text = "9600"
            End If
            If ComboBox36.Text = "" Then
                ComboBox36.Text = "None"
            End If
            If ComboBox37.Text = "" Then
                ComboBox37.Text = "1"
            End If
        End If
        ser_size = ComboBox38.Text
    End Sub
    Private Sub ComboBox39_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox39.SelectedIndexChanged
        If GlobalVar.newconfig = False Then
            If ComboBox34.Text = "" Then
                ComboBox34.Text = "COM1"
            End If
            If ComboBox35.Text = "" Then
                ComboBox35.Text = "9600"
            End If
            If ComboBox36.Text = "" Then
                ComboBox36.Text = "None"
            End If
            If ComboBox37.Text = "" Then
                ComboBox37.Text = "1"
            End If
            If ComboBox38.Text = "" Then
                ComboBox38.Text = "5"
            End If
        End If
        ' Besides the four defaults above, this handler also fills an empty ComboBox38 with "5".
        flow = ComboBox39.Text
    End Sub

End Class
