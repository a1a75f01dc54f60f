' Declares the state of the Linuxv7 Windows Forms form: its child controls, a large set of private
' settings fields, and three native functions imported from SysInfo.dll. The controls are Friend
' WithEvents fields, so any code in the same assembly can reach them, and handlers bound with
' Handles clauses follow whichever control instance is currently assigned. Because the class is
' Partial, every member of Linuxv7 shares these fields, which carry values from one method call to
' the next. The three Shared external functions have no Visual Basic body; each call runs the
' named entry point in the native library.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Linuxv7
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is Nothing until an instance is assigned to it. Touching a property
    ''' before then throws a NullReferenceException. Reassigning a WithEvents field detaches its
    ''' Handles-bound handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label682 As System.Windows.Forms.Label
    Friend WithEvents TextBox317 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label681 As System.Windows.Forms.Label
    Friend WithEvents Label680 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label361 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabControl3 and the TabPage fields that follow (GeneralICA, ICA_Sessions, Firefox,
    ''' Terminal_Emulation, SSH, Custom, ThinPrint, SMB) are separate fields. Declaring a page here
    ''' does not put it inside the tab control; that takes an explicit add to the control's TabPages
    ''' collection.
    ''' </summary>
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents GeneralICA As System.Windows.Forms.TabPage
    Friend WithEvents ICA_Sessions As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox156 As System.Windows.Forms.ComboBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents Label677 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button2 is a WithEvents field like the rest, so a Click handler can bind to it through a
    ''' Handles clause naming Button2.Click.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox79 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Firefox As System.Windows.Forms.TabPage
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label357 As System.Windows.Forms.Label
    Friend WithEvents Terminal_Emulation As System.Windows.Forms.TabPage
    Friend WithEvents SSH As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents ComboBox87 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox88 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox89 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox90 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox91 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents ComboBox92 As System.Windows.Forms.ComboBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Custom page's fields are grouped together here: three buttons (AddCustom, RemoveCustom,
    ''' EditCustom), ListView9 and its three column headers. A ColumnHeader only appears in the list
    ''' after it is added to ListView9's Columns collection.
    ''' </summary>
    Friend WithEvents Custom As System.Windows.Forms.TabPage
    Friend WithEvents EditCustom As System.Windows.Forms.Button
    Friend WithEvents RemoveCustom As System.Windows.Forms.Button
    Friend WithEvents AddCustom As System.Windows.Forms.Button
    ''' <summary>
    ''' When ListView9 shows details, its sub-items line up with the columns in the order they were
    ''' added. Code that reads an item's fields by index depends on that order of ColumnHeader26, 27
    ''' and 28.
    ''' </summary>
    Friend WithEvents ListView9 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader27 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader28 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ThinPrint As System.Windows.Forms.TabPage
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents ComboBox93 As System.Windows.Forms.ComboBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents ComboBox94 As System.Windows.Forms.ComboBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents SMB As System.Windows.Forms.TabPage
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label

    ''' <summary>
    ''' In a Visual Basic declaration list with one trailing As clause, every name takes that type.
    ''' So addcert through value3 are all String fields, and each starts as Nothing rather than
    ''' holding text.
    ''' </summary>
    Private addcert, delcert, importcert, version, key, value, value1, value2, value3 As String
    Private printertyp As String
    Private printername As String
    Private printerport As String
    Private localprinterstring As String
    Private printerid As String
    Private vncpwd As String
    Private timeserver As String
    Private TimeZone As String
    Private TimeZoneRegion As String
    Private TimeZoneCity As String
    Private TimeZoneName As String
    Private TimeZoneStr As String
    Private Includepath As String
    Private printermapfile As String
    Private defaultprinter As String
    Private rootpath As String
    Private screensaver, scr_image, scrsv_type, scrsv_str, scrsv_cycle, inactivetimer As String
    Private desktop, mousespeed, repeatrate, hidetaskbar, repeatdelay, desktoptaskbar, thinprintport, touch, tcxlic As String
    Private micvol, audiovolume, updatemode, tpclass As String
    ''' <summary>
    ''' tpvalue is a String array field with no bounds. It stays Nothing until something assigns an
    ''' array or ReDims it, and indexing it before then throws.
    ''' </summary>
    Private tpvalue() As String
    Private beeppitch, beepduration, beepvolume, dis_refresh, ldapserver, ldapdcdomain, serial As String
    ''' <summary>
    ''' The parentheses after both vals and uivals make each of them a String array. Like tpvalue,
    ''' each is Nothing until assigned, so code must create it before reading any element.
    ''' </summary>
    Private vals(), uivals() As String
    Private resolution, Enddd, Endww, Endmm, Startdd, Startmm, Startww, addtoetc, fastdisconnect As String
    Private conman, desk_layout As String
    Private snmprights, community, sysname, shutdowncounter As String
    Private ser_size, ser_stop, parity, username_ini_pw, wirelessdevice, ssid, channel As String
    Private wdmsecureport As String
    Private ethernetspeed, dhcpftpuser, dhcpftppassword, dhcpdomain, dhcpvendorid As String
    Private dhcprootpath, firmwareserver, firmwarerootpath, firmwareusername, firmwarepassword As String
    Private pnliteserver, MTUsize As String
    Private reconlog As String
    Private DaylightName, TCPTimeout, httpbrowsing, icadrives, overscrolling, baud As String
    Private vdaport, dhcpfileserver, dhcppnlite, dhcprapportserver, dhcprapportport, autoload, mode, filepath, deskcolor, DeskOpacity As String
    Private banner, desktaskbar, desktopmode, notice As String
    Private eingabe, ausgabe, timeformat, dateformat, maxcon As String
    Private daystart, dayend, ffDownloadURL, vncprompt, vncaccept, ausgabepfad, jdname As String
    Private INIsource As String
    ''' <summary>
    ''' Boolean fields start as False. These flags therefore read False until some method sets them,
    ''' and they keep their value between calls.
    ''' </summary>
    Private linux_ica_browser, icahotkeyset, icaglobal, ffglobal, rdpglobal As Boolean
    Private jdprinterid, jdprinterstring, CursorHideDelay, fileserver As String
    ''' <summary>
    ''' These Integer fields start at 0. Because m, n, o and i live at class level rather than
    ''' inside a method, every method of the form shares them. A method using one as a counter must
    ''' set it first and cannot assume its value after calling another member that may also use it.
    ''' </summary>
    Private signres, tecuires, priverg, recoerg, reco2, reco1, reco0, m, n, o, i As Integer
    Private privnet, privsys, privcon, privlock, privpn, privppp As Integer
    Private privilege As String
    Private deskcolor2, changeadmin, defaultuser, changeguest, changeroot, changethinuser As String
    Private smbset As Boolean
    ''' <summary>
    ''' schleife_verlassen and readfile are class-level flags. Once set, they stay set until a
    ''' method clears them, so a method that tests them depends on the order of earlier calls.
    ''' </summary>
    Private schleife_verlassen, readfile As Boolean
    ''' <summary>
    ''' The display, network, printing, wireless, time and general flags across these two lines all
    ''' start False when the form is constructed.
    ''' </summary>
    Private displayconf, enabledisplay, enablenetwork As Boolean
    Private enableprinting, enablewireless, enablegeneral1, enablegeneral2, enabletime, enablegeneral3 As Boolean
    Private lastSpace As Integer
    Private opendialog As Boolean
    ''' <summary>
    ''' The smb... and lpd... fields on these two lines are plain strings. Nothing in their
    ''' declarations ties them together, so any pairing between them is kept only by the methods
    ''' that fill them.
    ''' </summary>
    Private smbprinterstring, smbprinterid, smbprintername, smbuser, smbpassword, smbhost, smbdomain, smbsharename, SmbShareValue As String
    Private lpdprinterstring, lpdprintername, lpdhosts, lpdqueue, lpdport, lpdprinterid As String
    Private mpserver, msserver, msdomain, msbackupserver, WDM, xfontserver As String
    Private Language As String
    Private AddAddon, RemAddon, Autologin_Countdown As String
    Private lvnccolors, mapicastorage As String
    Private inputLine As String
    Private PwrAction As String
    Private defpassword As String
    Private firstbootdrive As String
    Private secondbootdrive As String
    Private thirdbootdrive As String
    Private defaultpassword, fixlicense As String
    Private bios_cmos_image As String
    Private formurl As String
    Private keyboard As String
    Private bootsplashscreen As String
    Private desktopcolordepth As String
    Private resolutionmon2 As String
    Private dualmode As String
    Private dualprimaryresolution As String
    Private dualprimaryscreen As String
    Private dualsecondaryresolution As String
    Private dualprimaryrefresh As String
    Private dualsecondaryrefresh As String
    Private orientmon1 As String
    Private orientmon2 As String
    Private mon_position As String
    Private shading As String
    Private jdhost As String
    Private icakeypass As String
    Private wepkey As String
    ''' <summary>
    ''' wepkey1 to wepkey4 are four separate String fields rather than an array, so code that walks
    ''' through them has to name each field in turn.
    ''' </summary>
    Private wepkey1, wepkey2, wepkey3, wepkey4 As String
    Private flow, homepage, hotkeystring, include, lock_term, maxvnc, mouseswap, passwordserver, signon, terminalname, vnccounter As String
    Private icabasedir, icabrowsing, icacomdevice, icacomport, icadevice, icadomainlist, icaproxy, icaproxytype, icareadwrite As String
    ''' <summary>
    ''' hotkeyenable is a Boolean starting False. It is followed by fifteen numbered hotkey fields,
    ''' each paired with an "a" field, which makes thirty String fields that all start as Nothing.
    ''' </summary>
    Private hotkeyenable As Boolean
    Private hotkey1 As String
    Private hotkey1a As String
    Private hotkey2 As String
    Private hotkey2a As String
    Private hotkey3 As String
    Private hotkey3a As String
    Private hotkey4 As String
    Private hotkey4a As String
    Private hotkey5 As String
    Private hotkey5a As String
    Private hotkey6 As String
    Private hotkey6a As String
    Private hotkey7 As String
    Private hotkey7a As String
    Private hotkey8 As String
    Private hotkey8a As String
    Private hotkey9 As String
    Private hotkey9a As String
    Private hotkey10 As String
    Private hotkey10a As String
    Private hotkey11 As String
    Private hotkey11a As String
    Private hotkey12 As String
    Private hotkey12a As String
    Private hotkey13 As String
    Private hotkey13a As String
    Private hotkey14 As String
    Private hotkey14a As String
    Private hotkey15 As String
    Private hotkey15a As String
    ''' <summary>
    ''' reconbutton is a single String field, initially Nothing like the other String fields above.
    ''' </summary>
    Private reconbutton As String

    ''' <summary>
    ''' The empty body is required for a DllImport declaration; the runtime binds the call to the
    ''' native entry point "crypt" in SysInfo.dll. The library is loaded on the first call, and a
    ''' missing library or entry point surfaces as an exception at that call. With no CharSet given,
    ''' pw is marshaled as an ANSI string. The returned native string is copied into a .NET String,
    ''' and the marshaler then frees the native buffer with CoTaskMemFree, so the native side must
    ''' allocate it in a way that call can release. Shared lets callers use it without a form
    ''' instance.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("SysInfo.dll", EntryPoint:="crypt")> _
    Public Shared Function crypt(ByVal pw As String, ByVal f As Integer) As String
    End Function

    ''' <summary>
    ''' Both Byte() arguments are blittable arrays, so the marshaler pins them and passes pointers
    ''' to the managed memory. Bytes the native code writes into OutBuffer are therefore visible to
    ''' the caller after the call returns. The managed side does not check Length against either
    ''' array. The caller must pass a Length that matches InBuffer and supply an OutBuffer large
    ''' enough for whatever the native function writes.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("SysInfo.dll", EntryPoint:="NFuseEncode")> _
    Public Shared Function NFuseEncode(ByVal InBuffer As Byte(), ByVal Length As Integer, ByVal OutBuffer As Byte()) As Integer
    End Function

    ''' <summary>
    ''' NFuseDecode has the same signature and marshaling as NFuseEncode: both arrays are pinned,
    ''' OutBuffer is filled in place, and the caller must size the buffers. The Integer result is
    ''' passed back unchanged from the native function.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("SysInfo.dll", EntryPoint:="NFuseDecode")> _
    Public Shared Function NFuseDecode(ByVal InBuffer As Byte(), ByVal Length As Integer, ByVal OutBuffer As Byte()) As Integer
    End Function
End Class
