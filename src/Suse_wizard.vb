Public Class Suse_wizard
    Inherits System.Windows.Forms.Form
End Class
