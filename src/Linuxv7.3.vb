Partial Public Class Linuxv7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Custom tab page: entries appear in ListView9, with three columns from ColumnHeader26 to
    ''' ColumnHeader28, and are changed through the AddCustom, EditCustom and RemoveCustom buttons.
    ''' </summary>
    Friend WithEvents Custom As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Bound to MyBase.Load, so this runs once, the first time the form loads and before it is
    ''' shown. It does not run on later Show or Activate calls, so the other two windows are closed
    ''' only on that first load.
    ''' </summary>
    Public Sub linux_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Suse_wizard.Close()
        Auswahl.Close()
    End Sub
End Class
