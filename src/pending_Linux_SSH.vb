' TEMPORARY placeholder so that the build compiles while issue 8 is open.
Public Class Linux_SSH
    Inherits System.Windows.Forms.Form
End Class
