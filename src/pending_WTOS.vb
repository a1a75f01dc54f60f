' TEMPORARY placeholders so that the build compiles while issue 5 is open.
Partial Public Class WTOS
    Private Sub wnos_read()
        Throw New NotImplementedException("wnos_read")
    End Sub
    Private Sub ClearAll()
        Throw New NotImplementedException("ClearAll")
    End Sub
End Class
