' Declares a Windows Forms window class, Viance, split across partial class files: this part holds
' its control fields, three native functions imported from SysInfo.dll, the string, integer and
' Boolean fields that hold configuration settings, and the constructor. The constructor calls
' InitializeComponent, which must create the controls before any control field can be used.
' Dispose releases the component container before handing off to the base Form. Each settings
' field lives as long as the form instance, and every member of the class can read or change it.
Imports Configuration_Generator.clsConnection
Imports Microsoft.Win32
Imports MySql.Data.MySqlClient
Imports Configuration_Generator.GroupForm
Imports Configuration_Generator.Secpass
Imports Config_Generator.Generator
Imports System.Security.Cryptography
Imports System.Security.Permissions


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Viance
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally ensures MyBase.Dispose still runs if disposing the component container
        ' throws, so the window handle and base resources are released either way.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be finalized, so the container is only disposed on an explicit
            ' Dispose call. The Nothing check covers forms that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these fields, and assigning a
    ''' different control to a field moves those handlers to the new control. Friend makes each
    ''' control reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox49 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The pages Local, LPD and JetDirect belong to this tab control. Their names match the printer
    ''' field groups declared below, but nothing in this part connects them.
    ''' </summary>
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents Local As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents LPD As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents JetDirect As System.Windows.Forms.TabPage
    Friend WithEvents TextBox204 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox203 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label443 As System.Windows.Forms.Label
    ''' <summary>
    ''' The fields stay Nothing until InitializeComponent assigns them, so no code may touch them
    ''' before the constructor has run.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "declarations"

''' <summary>
''' A Declare statement binds lazily: SysInfo.dll is loaded and the crypt export is looked up on the
''' first call, so a missing DLL or entry point throws at that call, not at form load. Without a
''' CharSet modifier, VB marshals the String arguments and the return value as ANSI text.
''' </summary>
Declare Function crypt Lib "SysInfo.dll" (ByVal pw As String, ByVal f As Integer) As String
''' <summary>
''' A Byte array passed ByVal is handed to native code as a pointer to its first element, so the
''' function can write into OutBuffer and the caller sees the bytes. Only InBuffer's length is
''' passed, so the caller must size OutBuffer large enough for whatever the function writes.
''' </summary>
Declare Function NFuseEncode Lib "SysInfo.dll" (ByVal InBuffer() As Byte, ByVal Length As Integer, ByVal OutBuffer() As Byte) As Integer
''' <summary>
''' Has the same signature and buffer rules as NFuseEncode: the caller supplies the input length and
''' must allocate OutBuffer before the call.
''' </summary>
Declare Function NFuseDecode Lib "SysInfo.dll" (ByVal InBuffer() As Byte, ByVal Length As Integer, ByVal OutBuffer() As Byte) As Integer


    Dim version As String
#End Region

#Region "variables"

    ''' <summary>
    ''' inputLine takes its String type from the later As clause. vals is a String array that stays
    ''' Nothing until something assigns it, so indexing it or reading its Length before then throws.
    ''' </summary>
    Dim inputLine, vals() As String, key, value As String
    Dim value1, value2, value3 As String
    ''' <summary>
    ''' Integer fields start at 0 and Boolean fields start at False, so every flag here is off until
    ''' code sets it.
    ''' </summary>
    Dim n As Integer
    Dim filepath As String
    Dim opendialog As Boolean
    Dim displayconf As Boolean
    ''' <summary>
    ''' These seven privilege values are plain Integers with no range enforced here; each starts at
    ''' 0.
    ''' </summary>
    Dim privlock, privsys, privppp, privpn, privcon, privnet, priverg As Integer
    Dim enablegeneral1, enablegeneral2, enableprinting, enabledisplay, enabletime, enablenetwork As Boolean
    Dim readfile As Boolean
    Dim ausgabepfad As String
    ''' <summary>
    ''' String fields start as Nothing rather than holding text, so calling Length, Trim or similar
    ''' members before assignment throws NullReferenceException.
    ''' </summary>
    Dim ausgabe, eingabe, fileserver, rootpath, wdm, wdmsecureport, firstbootdrive, secondbootdrive, thirdbootdrive As String
    Dim Language As String
    Dim keyboard As String
    Dim mousespeed As String
    Dim mouseswap As String
    Dim repeatdelay As String
    Dim repeatrate As String
    ''' <summary>
    ''' The serial port settings (port, baud, parity, stop bits, data size, flow) are kept as
    ''' strings, so any numeric check or conversion happens wherever they are used.
    ''' </summary>
    Dim serial, baud, parity, ser_stop, ser_size, flow As String
    Dim beepvolume As String
    Dim audiovolume As String
    Dim banner As String
    Dim micvol As String
    Dim CursorHideDelay As String
    Dim importcert As String
    Dim resolution As String
    Dim primaryscreen As String
    ''' <summary>
    ''' The time zone is split across region, zone and city fields, which code using them must keep
    ''' consistent with one another.
    ''' </summary>
    Dim timeserver, timeformat, timezoneregion, timezone, timezonecity As String
    Dim changeadmin, changeguest, changeroot As String
    Dim ethernetspeed As String
    Dim addtoetc, terminalname, maxvncd, vncpwd As String

    ''' <summary>
    ''' Printer settings are split into groups: a generic set, then LPD, SMB and JetDirect sets
    ''' below. The jd, smb, local and lpd printer-string fields are separate, so the groups do not
    ''' overwrite each other.
    ''' </summary>
    Dim printertyp, printermapfile, printerport, printername, printerid As String
    Dim jdprinterstring, smbprinterstring, localprinterstring, lpdprinterstring As String
    Dim lpdprintername, lpdport, lpdhosts, lpdqueue, lpdprinterid As String
    Dim smbhost, smbsharename, smbprintername, smbprinterid, smbuser, smbpassword, smbdomain As String
    Dim defaultprinter As String
    ''' <summary>
    ''' Stored as a string like the other port values.
    ''' </summary>
    Dim thinprintport As String
    Dim jdhost, jdname, jdprinterid As String


#End Region

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every WithEvents control field is Nothing
    ''' and no designer-wired handlers are attached.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
