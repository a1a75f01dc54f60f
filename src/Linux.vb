' Declares the state of a partial Windows Forms class: the controls of a tabbed form, plus a long
' list of private form-level variables grouped by setting area (general, display, time,
' networking, RDP, VNC, DHCP, ICA, printing, wireless, hotkeys). The controls are declared
' WithEvents, so handler methods elsewhere in the partial class can attach to them with Handles
' clauses. None of the other fields is initialised here: strings and arrays start as Nothing,
' Int32 fields as 0 and Booleans as False until other methods of the class assign them. Every
' field lives at class level, so all methods of the form read and overwrite the same copies.
' Option Strict Off lets those methods use late binding and implicit narrowing conversions, such
' as String to Int32, which are checked only at run time.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Collections
Imports MySql.Data.MySqlClient
Imports Configuration_Generator.Globals

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Linux
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly, not only
    ''' this form. Because they are WithEvents, assigning a new control to one of these fields
    ''' detaches Handles-bound event handlers from the old instance and attaches them to the new
    ''' one, so handlers follow the field rather than a particular control object.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents Network As System.Windows.Forms.TabPage
    Friend WithEvents Wireless As System.Windows.Forms.TabPage
    Friend WithEvents RDP As System.Windows.Forms.TabPage
    Friend WithEvents ICA As System.Windows.Forms.TabPage
    Friend WithEvents Printing As System.Windows.Forms.TabPage
    Friend WithEvents General2 As System.Windows.Forms.TabPage
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TabControl2 and the Local, LPD and Time pages are declared like the first tab set; a TabPage
    ''' shows only once it is added to a TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents Local As System.Windows.Forms.TabPage
    Friend WithEvents LPD As System.Windows.Forms.TabPage
    Friend WithEvents Time As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Display As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox221 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox220 As System.Windows.Forms.CheckBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox80 As System.Windows.Forms.ComboBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents ComboBox81 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox83 As System.Windows.Forms.ComboBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents ComboBox82 As System.Windows.Forms.ComboBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents ComboBox84 As System.Windows.Forms.ComboBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents ComboBox85 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox86 As System.Windows.Forms.ComboBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents ComboBox87 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox88 As System.Windows.Forms.ComboBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents ComboBox89 As System.Windows.Forms.ComboBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents ComboBox90 As System.Windows.Forms.ComboBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents ComboBox91 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox92 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox93 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' After ShowDialog returns DialogResult.OK, a ColorDialog gives the chosen colour through its
    ''' Color property.
    ''' </summary>
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' A class-level Dim is Private, exactly like the explicit Private on version. So every field
    ''' from here to the end of the class is reachable only from within this class, never from other
    ''' forms.
    ''' </summary>
    Private version As String
    Dim inputLine As String
    ''' <summary>
    ''' An array declared without bounds stays Nothing until something assigns it, for example the
    ''' result of String.Split. Reading uivals(0) or vals(0) before then throws a
    ''' NullReferenceException. After a Split, the upper bound depends on the input, so an index
    ''' beyond it throws IndexOutOfRangeException.
    ''' </summary>
    Dim uivals() As String
    Dim SmbShareValue As String
    Dim smbset As Boolean
    Dim vals() As String
    ''' <summary>
    ''' i, m and o (and n further down) are counters kept as fields, not locals. They hold their
    ''' value between calls. If one method loops on i and calls another method that also uses i, the
    ''' inner call changes the outer loop's position.
    ''' </summary>
    Dim i As Int32
    Dim m As Int32
    Dim o As Int32
    Dim key As String
    Dim value As String
    Dim value1 As String
    Dim value2 As String
    Dim value3 As String
    ''' <summary>
    ''' lastSpace starts at 0 rather than -1. Code that treats 0 as a found position cannot tell an
    ''' unset value from a match at the first character.
    ''' </summary>
    Dim lastSpace As Int32
    ''' <summary>
    ''' readfile starts as False when the form is constructed and stays at whatever value was last
    ''' assigned for the life of the form instance.
    ''' </summary>
    Dim readfile As Boolean
    'general settings
    Dim filepath As String
    Dim fileserver As String
    Dim rootpath As String
    Dim autoload As String
    Dim WDM As String
    Dim firmwareserver As String
    Dim firmwarerootpath As String
    Dim firmwareusername As String
    Dim firmwarepassword As String
    Dim shutdowncounter As String
    Dim addcert As String
    Dim delcert As String
    Dim community As String
    Dim desktoptaskbar As String
    Dim fastdisconnect As String
    Dim fixlicense As String
    Dim notice As String
    Dim privilege As String
    ''' <summary>
    ''' The privlock to priverg group consists of Int32 fields rather than strings, so each starts
    ''' at 0 and can be combined arithmetically without conversion.
    ''' </summary>
    Dim privlock As Int32
    Dim privsys As Int32
    Dim privppp As Int32
    Dim privpn As Int32
    Dim privcon As Int32
    Dim privnet As Int32
    Dim priverg As Int32
    Dim sysname As String
    Dim Language As String
    Dim keyboard As String
    Dim formurl As String
    Dim mousespeed As String
    Dim mouseswap As String
    Dim repeatdelay As String
    Dim repeatrate As String
    Dim inactivetimer As String
    Dim Includepath As String
    Dim serial As String
    Dim baud As String
    Dim parity As String
    Dim ser_stop As String
    Dim ser_size As String
    Dim flow As String
    Dim touch As String
    Dim beepvolume As String
    Dim beeppitch As String
    Dim beepduration As String
    'Display settings
    Dim resolution As String
    Dim dis_refresh As String
    Dim deskcolor As String
    Dim desktop As String
    Dim desktopcolordepth As String
    Dim bootsplashscreen As String
    Dim desk_layout As String
    Dim screensaver As String
    Dim scr_type As String
    Dim scr_image As String
    Dim lock_term As String
    'Time settings
    Dim timeserver As String
    Dim timeformat As String
    Dim dateformat As String
    Dim TimeZone As String
    Dim TimeZoneName As String
    Dim Startmm As String
    Dim Startww As String
    Dim Startdd As String
    Dim Endmm As String
    Dim Endww As String
    Dim Enddd As String
    Dim DaylightName As String
    Dim daystart As String
    Dim dayend As String
    Dim timezonestring As String
    'Networking settings
    Dim ethernetspeed As String
    Dim MTUsize As String
    'RDP settings
    Dim signon As String
    Dim maxcon As String
    Dim conman As String
    ''' <summary>
    ''' signa to signres start at 0 like the other Int32 groups. Since they are fields, a value
    ''' computed in one call survives into the next unless it is reset.
    ''' </summary>
    Dim signa As Int32
    Dim signb As Int32
    Dim signc As Int32
    Dim signd As Int32
    Dim signe As Int32
    Dim signres As Int32
    Dim passwordserver As String
    Dim defaultpassword As String
    Dim autologin As String
    'VNC settings
    Dim maxvnc As String
    Dim vncpwd As String
    Dim vncprompt As String
    Dim vncaccept As String
    Dim vnccounter As String
    Dim TCPTimeout As String
    'dhcp options
    Dim dhcpfileserver As String
    Dim dhcprootpath As String
    Dim dhcpftpuser As String
    Dim dhcpftppassword As String
    Dim dhcprapportserver As String
    Dim dhcprapportport As String
    Dim dhcppnlite As String
    Dim dhcpdomain As String
    Dim dhcpvendorid As String
    Dim defpassword As String
    Dim icabrowsing As String
    Dim hidetaskbar As String
    Dim pnliteserver As String
    Dim mpserver As String
    Dim defaultuser As String
    'ICA browsing
    Dim icadomainlist As String
    Dim reconlog As String
    Dim reconbutton As String
    ''' <summary>
    ''' reco0 to recoerg follow the same pattern as the privilege and sign-on groups: integer fields
    ''' that keep their last value between uses.
    ''' </summary>
    Dim reco0 As Int32
    Dim reco1 As Int32
    Dim reco2 As Int32
    Dim recoerg As Int32
    Dim icadrives As String
    Dim icadevice As String
    Dim icareadwrite As String
    Dim icabasedir As String
    Dim icacomport As String
    Dim icacomdevice As String
    Dim overscrolling As String
    Dim icaproxy As String
    Dim icaproxytype As String
    'Terminal Emulation settings
    Dim tecuires As Int32
    'Printing settings
    'Winprint
    Dim printertyp As String
    Dim printermapfile As String
    Dim printerport As String
    Dim printername As String
    Dim printerid As String
    'jetdirect
    Dim jdprinterstring As String
    Dim smbprinterstring As String
    Dim localprinterstring As String
    Dim lpdprinterstring As String
    'lpd
    Dim lpdprintername As String
    Dim lpdport As String
    Dim lpdhosts As String
    Dim lpdqueue As String
    Dim lpdprinterid As String
    'smb
    Dim smbhost As String
    Dim smbsharename As String
    Dim smbprintername As String
    Dim smbprinterid As String
    Dim smbuser As String
    Dim smbpassword As String
    Dim smbdomain As String
    'local
    Dim defaultprinter As String
    'wirelesssettings
    Dim thinprintport As String
    Dim WirelessStrg As String
    Dim wirelessdevice As String
    Dim mode As String
    Dim ssid As String
    Dim channel As String
    ''' <summary>
    ''' wepkey and wepkey1 to wepkey4 are five independent fields rather than an array, so they
    ''' cannot be walked with an index in a loop.
    ''' </summary>
    Dim wepkey As String
    Dim wepkey1 As String
    Dim wepkey2 As String
    Dim wepkey3 As String
    Dim wepkey4 As String
    Dim wirelessauthmode As String
    Dim wirelessauth As String
    Dim wirelesskeytype As String
    Dim wirelesskeysize As String
    Dim wirelesspskkey As String
    Dim wirelesseapmethod As String
    Dim wirelessident As String
    Dim wirelesspass As String
    Dim wirelesscacert As String
    Dim wirelessclientcert As String
    Dim wirelesskeyfile As String
    Dim wirelesskeypass As String
    'xwindow
    Dim xfontserver As String
    Dim homepage As String
    Dim httpbrowsing As String
    Dim snmprights As String
    Dim addtoetc As String
    'JD printer
    Dim jdhost As String
    Dim jdname As String
    Dim jdprinterid As String
    ''' <summary>
    ''' icaglobal sits under the JD printer heading but is a Boolean, starting as False.
    ''' </summary>
    Dim icaglobal As Boolean
    'tickmarks
    Dim enablegeneral1 As Boolean
    Dim enablegeneral2 As Boolean
    Dim enablewireless As Boolean
    Dim enableprinting As Boolean
    Dim enabledisplay As Boolean
    Dim enabletime As Boolean
    Dim enablenetwork As Boolean
    Dim msdomain As String
    Dim msserver As String
    Dim msbackupserver As String
    Dim ldapserver As String
    Dim ldapdcdomain As String
    Dim firstbootdrive As String
    Dim secondbootdrive As String
    Dim thirdbootdrive As String
    Dim desktopmode As String
    Dim n As Int32
    Dim displayconf As Boolean
    ''' <summary>
    ''' hotkey1 to hotkey15 are fifteen numbered pairs, each with an "a" partner, all as separate
    ''' string fields. Reaching pair k by number needs fifteen explicit branches, because there is
    ''' no index to use.
    ''' </summary>
    Dim hotkey1 As String
    Dim hotkey1a As String
    Dim hotkey2 As String
    Dim hotkey2a As String
    Dim hotkey3 As String
    Dim hotkey3a As String
    Dim hotkey4 As String
    Dim hotkey4a As String
    Dim hotkey5 As String
    Dim hotkey5a As String
    Dim hotkey6 As String
    Dim hotkey6a As String
    Dim hotkey7 As String
    Dim hotkey7a As String
    Dim hotkey8 As String
    Dim hotkey8a As String
    Dim hotkey9 As String
    Dim hotkey9a As String
    Dim hotkey10 As String
    Dim hotkey10a As String
    Dim hotkey11 As String
    Dim hotkey11a As String
    Dim hotkey12 As String
    Dim hotkey12a As String
    Dim hotkey13 As String
    Dim hotkey13a As String
    Dim hotkey14 As String
    Dim hotkey14a As String
    Dim hotkey15 As String
    Dim hotkey15a As String
    ''' <summary>
    ''' icahotkeyset and hotkeyenable start as False, and hotkeystring starts as Nothing.
    ''' </summary>
    Dim icahotkeyset As Boolean
    Dim hotkeyenable As Boolean
    Dim hotkeystring As String
    Dim dualmode As String
    Dim dualprimaryscreen As String
    Dim dualprimaryresolution As String
    Dim dualprimaryrefresh As String
    Dim dualsecondaryresolution As String
    Dim dualsecondaryrefresh As String
    ''' <summary>
    ''' opendialog is a form-level Boolean that starts as False. Like the other flags, it keeps its
    ''' value across calls until it is reassigned.
    ''' </summary>
    Dim opendialog As Boolean
    Dim lvnccolors As String
    Dim ausgabe As String
    Dim eingabe As String
    Dim ausgabepfad As String
    ''' <summary>
    ''' linux_ica_browser and schleife_verlassen are the last two Booleans; both start as False for
    ''' every new instance of the form.
    ''' </summary>
    Dim linux_ica_browser As Boolean
    Dim schleife_verlassen As Boolean
End Class
