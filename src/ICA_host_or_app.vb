Imports System.Threading
Public Class ICA_host_or_app

    ''' <summary>
    ''' The culture must be set before InitializeComponent, because ApplyResources picks localized
    ''' text from CurrentUICulture. The setting stays on the thread after this form closes.
    ''' </summary>
    Public Sub New()
        ' sprache einstellen
        Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(guilanguage)
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
