' Part of the Linux form: the constructor applies the configured UI language, and loading the form
' calls Close on WLinux_wizard and Auswahl.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports System.Web
Imports System.Windows.Forms
Imports System.Threading


Partial Public Class Linux
    Inherits System.Windows.Forms.Form

    Dim ht As New Hashtable
    
    Public Sub WLinux_load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WLinux_wizard.Close()
        Auswahl.Close()

    End Sub
    Public Sub New()
      
        ' Set before InitializeComponent so that the designer's localized resources load in this
        ' culture.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(GlobalVar.guilanguage)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub


End Class
