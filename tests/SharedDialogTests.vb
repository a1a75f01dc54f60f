''' <summary>The shared dialogs, opened from the editors' menus.</summary>
Public Class SharedDialogTests

    Private Shared Function TextOf(ByVal dialog As Wizard_Tips) As String
        Dim shown As String = dialog.RichTextBox1.Text
        dialog.Schliessen.PerformClick()
        Return shown
    End Function

    <Fact>
    Public Sub HelpMenusOpenTheirDialogs()
        guilanguage = "en-US"
        Dim shown As New List(Of String)
        Using ce As New CE()
            Modal.Expect(Of Über)(Sub(f) shown.Add(TextOf(f)))
            ce.AboutToolStripMenuItem1.PerformClick()
            Modal.Expect(Of Feedback)(Sub(f) shown.Add(TextOf(f)))
            ce.FeedbackToolStripMenuItem.PerformClick()
            Modal.Expect(Of CE_Tips)(Sub(f) shown.Add(TextOf(f)))
            ce.HowToCreateACEConfigAddonToolStripMenuItem.PerformClick()
        End Using
        Assert.Contains("Version " & My.Application.Info.Version.ToString, shown(0))
        Assert.Contains("support@vendor.example", shown(1))
        Assert.Contains("params.ini", shown(2))

        wizard_active = False
        Dim wtos As WTOS = My.Forms.WTOS
        Modal.Expect(Of DDClite_Help)(Sub(f) shown.Add(TextOf(f)))
        wtos.HowToConfigureDDCLiteToolStripMenuItem.PerformClick()
        Assert.Contains("MAC address", shown(3))
        wtos.GeneralTipsToolStripMenuItem.PerformClick()
        wtos.FeedbackToolStripMenuItem.PerformClick()
        Assert.True(My.Forms.General_Tips.Visible)
        Assert.True(My.Forms.Feedback.Visible)
        My.Forms.General_Tips.Close()
        My.Forms.Feedback.Close()
        wtos.Close()
    End Sub
End Class
