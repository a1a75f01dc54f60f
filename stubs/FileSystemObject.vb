' Stand-in for the Scripting.FileSystemObject COM object of Windows: CreateObject finds it by its
' ProgId. Only the members that CE.vb calls: CreateTextFile, and WriteLine and Close on the file.
<System.Runtime.InteropServices.ProgId("Scripting.FileSystemObject")> _
Public Class FileSystemObject

    Public Function CreateTextFile(ByVal path As String, ByVal overwrite As Boolean, ByVal unicode As Boolean) As TextStream
        If Not overwrite And System.IO.File.Exists(path) Then
            Throw New System.IO.IOException("File already exists: " & path)
        End If
        ' Unicode is UTF-16 with a byte order mark, as readMeUnicode reads it back.
        Dim encoding As System.Text.Encoding = System.Text.Encoding.Default
        If unicode Then encoding = System.Text.Encoding.Unicode
        Return New TextStream(New System.IO.StreamWriter(path, False, encoding))
    End Function

    Public Class TextStream
        Private writer As System.IO.StreamWriter

        Public Sub New(ByVal target As System.IO.StreamWriter)
            writer = target
        End Sub

        Public Sub WriteLine(ByVal text As String)
            writer.Write(text & vbCrLf)
        End Sub

        Public Sub Close()
            writer.Close()
        End Sub
    End Class
End Class
