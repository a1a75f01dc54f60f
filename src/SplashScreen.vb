''' <summary>
''' Splash form that paints an embedded PNG stretched over its background and shows the program
''' version. It closes on T1's first tick or on a click. The shared constructor caches the executing
''' assembly and its name for GetResource, which the image field reads through when each instance is
''' created.
''' </summary>
Public Class SplashScreen

    Private Shared m_Assembly As System.Reflection.Assembly
    Private Shared m_AssemblyPath As String
    Private imgSplash As Image = Image.FromStream(GetResource("Splash Screen.png"))

    Shared Sub New()
        m_Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        m_AssemblyPath = m_Assembly.GetName.Name.Replace(" ", "_")
    End Sub

    Sub New()
        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungscode nach dem InitializeComponent()-Aufruf hinzu.
        Initialize()
    End Sub

    Private Sub Initialize()
    End Sub

    Public Shared Function GetResource(ByVal FileName As String) As System.IO.Stream
        ' Spaces in the assembly name become underscores, so "My App" with "Splash Screen.png"
        ' gives "My_App.Splash Screen.png".
        Return m_Assembly.GetManifestResourceStream(m_AssemblyPath & "." & FileName)
    End Function

    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        pevent.Graphics.DrawImage(Me.imgSplash, New Rectangle(0, 0, Me.Width, Me.Height))
    End Sub

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Versionsnummer des Programms anzeigen
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Revision)
        'Zeitgesteuerten Ablauf aktivieren
        T1.Enabled = True
        T1.Start()
    End Sub

    Private Sub T1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T1.Tick
        ' Stopping T1 before closing keeps a further tick from closing the form again.
        T1.Stop()
        T1.Dispose()
        Me.Close()
    End Sub
    ''' <summary>
    ''' A click closes the splash early, the same way the tick does.
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        T1.Stop()
        T1.Dispose()
        Me.Close()
    End Sub
End Class
