Partial Public Class Linuxv7
    Inherits System.Windows.Forms.Form

End Class
