' On load, the form closes the Suse_wizard and Auswahl forms, in that order.
Partial Public Class Linuxv7
    Inherits System.Windows.Forms.Form


    Public Sub linux_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Suse_wizard.Close()
        Auswahl.Close()
    End Sub
End Class
