Public Class WTOS_wizard
    Inherits System.Windows.Forms.Form
End Class
