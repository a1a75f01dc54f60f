' TEMPORARY placeholder so that the build compiles while issue 13 is open.
Public Class Linuxv7_Custom
    Inherits System.Windows.Forms.Form
End Class
