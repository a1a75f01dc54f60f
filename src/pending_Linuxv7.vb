' TEMPORARY placeholders so that the build compiles while issues 13 and 14 are open.
Partial Public Class Linuxv7
    Private Sub generate()
        Throw New NotImplementedException("generate")
    End Sub
    Private Sub Clear_all()
        Throw New NotImplementedException("Clear_all")
    End Sub
End Class
Public Class Linuxv7_Custom
    Inherits System.Windows.Forms.Form
End Class
