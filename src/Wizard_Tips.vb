''' <summary>
''' Window that closes itself when its Schliessen control is clicked.
''' </summary>
Public Class Wizard_Tips

    Private Sub Schliessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Schliessen.Click
        Me.Close()
    End Sub
End Class
