' TEMPORARY placeholder so that the build compiles while issue 9 is open.
Partial Public Class Linux
    Private Sub generate()
        Throw New NotImplementedException("generate")
    End Sub
End Class
