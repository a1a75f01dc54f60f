' Stand-in for the MSXML2 XMLHTTP COM object of Windows: the members that the update checks call,
' doing a real synchronous HTTP request through System.Net (which follows http_proxy). Throws on
' failure, as every caller catches.
Namespace Global.MSXML2

    Public Class XMLHTTP
        Private request As System.Net.HttpWebRequest
        Private response As String

        Public Sub open(ByVal method As String, ByVal url As String, ByVal async As Boolean)
            request = CType(System.Net.WebRequest.Create(url), System.Net.HttpWebRequest)
            request.Method = method
        End Sub

        Public Sub setRequestHeader(ByVal name As String, ByVal value As String)
            If name = "Content-Type" Then
                request.ContentType = value
            Else
                request.Headers(name) = value
            End If
        End Sub

        Public Sub send(ByVal body As String)
            If body <> "" And request.Method <> "GET" Then
                Dim data As Byte() = System.Text.Encoding.UTF8.GetBytes(body)
                request.GetRequestStream().Write(data, 0, data.Length)
            End If
            Using answer As System.Net.WebResponse = request.GetResponse()
                Using reader As New System.IO.StreamReader(answer.GetResponseStream())
                    response = reader.ReadToEnd()
                End Using
            End Using
        End Sub

        Public ReadOnly Property responseText() As String
            Get
                Return response
            End Get
        End Property
    End Class

    Public Class XMLHTTPClass
        Inherits XMLHTTP
    End Class
End Namespace
