' When this form loads, it closes the WTOS_wizard and Auswahl forms.
Imports System.Math

Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    Public Sub wtos_load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WTOS_wizard.Close()
        Auswahl.Close()
    End Sub
End Class
