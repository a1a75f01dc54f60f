' TEMPORARY placeholders so that the build compiles while issue 14 is open.
Partial Public Class Linuxv7
    Private Sub generate()
        Throw New NotImplementedException("generate")
    End Sub
    Private Sub Clear_all()
        Throw New NotImplementedException("Clear_all")
    End Sub
End Class
