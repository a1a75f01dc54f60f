' TEMPORARY placeholders so that the build compiles while issues 8 and 9 are open.
Partial Public Class Linux
    Private Sub generate()
        Throw New NotImplementedException("generate")
    End Sub
End Class
Public Class Linux_SSH
    Inherits System.Windows.Forms.Form
End Class
