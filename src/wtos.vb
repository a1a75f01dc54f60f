' Declares part of the WTOS Windows Forms class: Friend WithEvents references to labels, combo
' boxes, check boxes, a text box and two NumericUpDown controls, a long block of private String,
' Boolean, Integer and String-array fields, one MySqlConnection, and three Shared native functions
' bound to SysInfo.dll. Every field is instance state, so all methods of one WTOS instance read
' and write the same values, and each new form gets its own copies. No field is initialised here,
' so Strings and arrays start as Nothing, Booleans as False and Integers as 0 until assigned.
' Importing the HttpUtility class itself lets its Shared members be called without the class
' prefix.
Imports MySql.Data.MySqlClient
Imports System.Web.HttpUtility
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class WTOS
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents makes these controls reachable anywhere in the assembly and lets methods
    ''' declared with Handles bind to their events; assigning a different control to one of these
    ''' variables detaches those handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Label334 As System.Windows.Forms.Label
    Friend WithEvents Label335 As System.Windows.Forms.Label
    Friend WithEvents Label336 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 and SelectedItem Nothing while no entry is chosen, so
    ''' code reading these three must allow for an empty selection.
    ''' </summary>
    Friend WithEvents ComboBox91 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox89 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox88 As System.Windows.Forms.ComboBox
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents Label370 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged fires on every change of Checked, including changes made from code, so
    ''' setting these boxes while loading values also runs any attached handler.
    ''' </summary>
    Friend WithEvents CheckBox144 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox143 As System.Windows.Forms.CheckBox
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents Label379 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal that must lie between Minimum and Maximum; assigning a
    ''' value outside that range throws ArgumentOutOfRangeException, so numbers loaded into this
    ''' control or NumericUpDown15 need a range check first.
    ''' </summary>
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox145 As System.Windows.Forms.CheckBox
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents CheckBox146 As System.Windows.Forms.CheckBox
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents CheckBox147 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label386 As System.Windows.Forms.Label


#Region "Deklaration"

    ''' <summary>
    ''' Dim at class level declares Private instance fields: every method of WTOS can read and write
    ''' them, no other class can, and their values persist between event handlers for as long as the
    ''' form instance lives.
    ''' </summary>
    Dim ausgabe As String
    Dim ausgabepfad As String
    Dim ausgabemsg As String
    Dim eingabe As String
    Dim sprache As String
    Dim filepath As String
    Dim inputLine As String
    Dim key As String
    Dim value As String
    Dim PlatformConf As String
    Dim channel As String
    Dim signon As String
    Dim screensaver As String
    Dim desktop As String
    Dim inactivetimer As String
    Dim repeatdelay As String
    Dim repeatrate As String
    Dim privilege As String
    Dim defaultuser As String
    Dim signres As String
    Dim lock_term As String
    Dim resolution As String
    Dim charset As String
    Dim mode As String
    Dim maxcon As String
    Dim vncaccept As String
    Dim vncpass As String
    Dim rootpath As String
    Dim mapdrive As Boolean
    Dim On_Desktop As String
    Dim serdenserver As String
    Dim pfxPassword As String
    ''' <summary>
    ''' pfxPassword, DBUser, DBPassword, adminusername and adminpassword each have a companion field
    ''' ending in _enc; the two are separate variables, so changing one leaves the other unchanged
    ''' and code that updates one must update the other itself.
    ''' </summary>
    Dim pfxPassword_enc As String
    Dim wepkey As String
    Dim scanchannel As String
    Dim noticestring As String
    Dim vdiautoconnectlist As String
    Dim SelectSrvList As String
    Dim SelectSrvListTyp As String
    Dim Language As String
    Dim formurl As String
    Dim languagesbar As String
    Dim CtrlDisable As String
    Dim lastSpace As Integer
    Dim admpassword As String
    Dim admuser As String
    Dim defpassword As String
    Dim ftpusername As String
    Dim ftppassword As String
    Dim serialstr As String
    Dim ggamma As String
    Dim rgamma As String
    Dim bgamma As String
    Dim dis_refresh As String
    Dim dis_rotate As String
    Dim ggamma_Mon2 As String
    Dim rgamma_Mon2 As String
    Dim bgamma_Mon2 As String
    Dim dis_refresh_Mon2 As String
    Dim dis_rotate_Mon2 As String
    Dim resolution_Mon2 As String
    Dim dhcppnlite As String
    ''' <summary>
    ''' These enable flags are Booleans with no initial value, so each starts as False until code
    ''' sets it.
    ''' </summary>
    Dim enablerdpglobal As Boolean
    Dim enableicaglobal As Boolean
    Dim serial As String
    Dim n As Integer
    Dim baud As String
    Dim parity As String
    Dim mysqluser As String
    Dim mysqlserver As String
    Dim DBUser As String
    Dim DBPassword As String
    Dim DBUser_enc As String
    Dim DBPassword_enc As String
    Dim enabledisplay As Boolean
    Dim enablenetwork As Boolean
    Dim enablewireless As Boolean
    Dim enableinputdevices As Boolean
    Dim enablegeneral1 As Boolean
    Dim enablegeneral2 As Boolean
    Dim enablegeneralsession As Boolean
    Dim enableprinting As Boolean
    Dim enabletime As Boolean
    Dim readfile As Boolean
    Dim select_group_STR As String
    Dim select_group_name As String
    Dim select_group_description As String
    Dim enablexenith As Boolean
    Dim enablexensysmode As Boolean
    Dim DevCreate As Boolean
    ''' <summary>
    ''' The priv Integer fields start at 0, so any code that adds them up or tests them before
    ''' assignment sees zero for every one.
    ''' </summary>
    Dim privpn As Integer
    Dim privcon As Integer
    Dim privdisplay As Integer
    Dim privnet As Integer
    Dim privppp As Integer
    Dim priverg As Integer
    Dim privsys As Integer
    Dim privlock As Integer
    Dim USRcreate As Boolean
    Dim TBLcreate As Boolean
    Dim DBcreate As Boolean
    Dim enableTCX As Boolean
    Dim enabletrouble As Boolean
    Dim PrivilegeString As String
    Dim servicestring As String
    Dim enableservices As Boolean
    Dim opendialog As Boolean
    Dim showdisplaysetting As String
    ''' <summary>
    ''' forceusb is declared without bounds, so it is Nothing until an array is assigned, for
    ''' example from Split or ReDim; reading Length or indexing it earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Dim forceusb() As String
    Dim mmrscale As String
    Dim mousespeed As String
    Dim newmousespeed As String
    Dim mute As String
    Dim useBIOSdt As String
    Dim flow As String
    Dim icabrowsing As String
    Dim dualmonitorstring As String
    Dim dualmonitormode As String
    Dim mouseswap As String
    Dim touch As String
    Dim touchtype As String
    Dim touchreverse As String
    Dim dualalign As String
    Dim reconlogStr As String
    Dim ieeeString As String
    Dim dualtaskbar As String
    Dim wtoswireless As String
    Dim dateformat As String
    Dim timeformat As String
    Dim dayend As String
    Dim daystart As String
    Dim timezonestring As String
    Dim ser_size As String
    Dim ser_stop As String
    Dim DB_Read_Config As Boolean
    Dim Gen_Disable_Sound As String
    Dim DaylightName As String
    Dim defsmbuser As String
    Dim defsmbpassword As String
    Dim defsmbdomain As String
    Dim pndesktopscreen As String
    Dim pndesktopstring As String
    Dim Includepath As String
    Dim fileserver As String
    Dim fileserverstr As String
    ''' <summary>
    ''' experienceres is an Integer while most neighbouring settings are Strings, so moving values
    ''' between them needs an explicit conversion.
    ''' </summary>
    Dim experienceres As Integer
    Dim defaultrdpcolor As String
    Dim rdpmaxbmpcache As String


    ''' <summary>
    ''' vals has no bounds either and stays Nothing until an array is assigned to it.
    ''' </summary>
    Dim vals() As String
    Dim savesyslog As String
    Dim vdibroker As String
    Dim algorithm As String


    Dim scr_image As String
    Dim scr_type As String
    Dim adminstring As String
    Dim mapz As Boolean

    Dim audio_enable As Boolean
    Dim disableaudiostr As String
    Dim disablevideostr As String
    Dim displayconf As Boolean
    Dim adminusername As String
    Dim adminpassword As String
    Dim VncPromptStr As String

    Dim admininputerror As Boolean
    Dim TimeZone As String
    Dim TimeZoneName As String
    Dim Startmm As String
    Dim Endmm As String
    Dim Startdd As String
    Dim Enddd As String
    Dim Startww As String
    Dim Endww As String
    'Reconnect Button Vars

    Dim reconbuttonStr As String
    Dim username_ini_pw As String
    Dim conman As String
    Dim fastdisconnect As String
    Dim GUI_locale As String
    Dim localelist As String
    ''' <summary>
    ''' The five sc_ flags are independent Booleans, all False at start, so any combination of them
    ''' can be set.
    ''' </summary>
    Dim sc_status As Boolean
    Dim sc_transfer As Boolean
    Dim sc_handle As Boolean
    Dim sc_logging As Boolean
    Dim sc_context As Boolean
    Dim firstbootdrive As String
    Dim secondbootdrive As String
    Dim thirdbootdrive As String
    Dim defaultprinter As String
    Dim volume As String
    Dim micvol As String
    ''' <summary>
    ''' The sessionconfig fields are Integers starting at 0; sessionconfigres and sessionconfigall
    ''' further down are separate fields that hold no value derived from them unless code assigns
    ''' one.
    ''' </summary>
    Dim sessionconfiga As Integer
    Dim sessionconfigb As Integer
    Dim sessionconfigc As Integer
    Dim sessionconfigd As Integer
    Dim sessionconfige As Integer
    Dim passwordserver As String

    Dim xen_sysmode_delay As String

    Dim addcert As String
    Dim adminpassword_enc As String
    Dim adminusername_enc As String
    Dim AppPath As String
    Dim audioqualitymode As String
    Dim autoload As String
    Dim BiosFilename As String
    Dim BufferCount As String
    Dim community As String
    Dim conbrokertype As String
    ''' <summary>
    ''' conn is Nothing until a MySqlConnection is created and assigned; one object held here is
    ''' shared by every method of this form instance, and a connection opened through it stays open
    ''' until Close or Dispose is called on it.
    ''' </summary>
    Dim conn As MySqlConnection
    Dim darkgray As String
    Dim db_wnos As String
    Dim defaultini As String
    Dim delcert As String
    Dim desk_layout As String
    Dim deskcolor As String
    Dim deskColorDepth As String
    Dim dhcpdomain As String
    Dim dhcpexpire As String
    Dim dhcpfileserver As String
    Dim dhcpftppassword As String
    Dim dhcpftpuser As String
    Dim dhcprapportport As String
    Dim dhcprapportserver As String
    Dim dhcpremap As Boolean
    Dim dhcpremapstring As String
    Dim dhcprootpath As String
    Dim dhcpuserid As String
    Dim dhcpvdibroker As String
    Dim dhcpvendorid As String
    Dim dhcpwdmsecureport As String
    Dim disport As String
    Dim disservice As Boolean
    Dim dnsttl As String
    Dim domainlist As String
    Dim driveletterseq As String
    Dim dualprimaryscreen As String
    Dim enablegeneral2special As Boolean
    Dim enablegeneral3 As Boolean
    Dim ethernetspeed As String
    Dim ExitIni As String
    Dim ethernetenable As Boolean
    Dim ethernetsetting As String
    Dim fixlicense As String
    Dim FwFilename As String
    Dim gen_mouseQtimer As String
    Dim generalsessionsettings As Boolean
    Dim generalsessionstring As String
    Dim GlobalRDPSession As String
    Dim hidetaskbar As String
    Dim icongroup As String
    Dim ieeeaccess As String
    Dim ieeeEap As String
    Dim ieeeeapgtcpassword As String
    Dim ieeeeapgtcusername As String
    Dim ieeeeaptlscert As String
    Dim ieeeeaptlspassword As String
    Dim ieeeleappassword As String
    Dim ieeeleapusername As String
    Dim ieeenetwork As String
    Dim ieeePeapDomain As String
    Dim ieeePeapPassword As String
    Dim ieeePeapType As String
    Dim ieeePeapUser As String
    Dim ieeewpa2pass As String
    Dim ieeewpaencrypt As String
    Dim ieeewpapass As String
    Dim keepalive As String
    ''' <summary>
    ''' value1, value2 and value3 are distinct from value above, so each keeps its own content.
    ''' </summary>
    Dim value1 As String
    Dim value2 As String
    Dim value3 As String
    Dim languagestr As String
    Dim lightgray As String
    Dim localprinter As Boolean
    Dim localstring As String
    Dim lpdhosts As String
    Dim lpdlocalname As String
    Dim lpdport As String
    Dim lpdprinter As Boolean
    Dim lpdprinterid As String
    Dim lpdqueue As String
    Dim lpdspoolsize As String
    Dim lpdstring As String
    Dim midgray As String
    Dim MTUsize As String
    Dim notice As String
    Dim noticetimeout As String
    Dim o As Integer
    Dim ParseUserInfo As Boolean
    Dim ParseVendorInfo As Boolean
    Dim platformstr As String
    Dim PNAutoConnect As String
    Dim pndesktopmodeset As Boolean
    Dim pnliteserver As String
    Dim pnliteStr As String
    Dim PNTimeout As String
    Dim printerclass As String
    Dim printerid As String
    Dim printermapfile As String
    Dim printername As String
    Dim printerport As String
    Dim printertyp As String
    Dim productid As String
    Dim pwdsrvencryption As String
    Dim pwdsrvprotocol As String
    Dim rebootime As String
    Dim reco0 As Integer
    Dim reco1 As Integer
    Dim reco2 As Integer
    Dim recoerg As Integer
    Dim reconbutton As String
    Dim reconlog As String
    Dim RedirectionType As String
    Dim Request32bitICAIcons As String
    Dim roamingsense As String
    Dim s10flash As String
    Dim schleife_verlassen As Boolean
    Dim ScRemovalBehav As String
    Dim seamlessstring As String
    Dim SerialCom As String
    Dim servicecomma As Boolean
    ''' <summary>
    ''' servicevals, like vals and forceusb, is Nothing until an array is assigned.
    ''' </summary>
    Dim servicevals() As String
    Dim sessionconfigall As Boolean
    Dim sessionconfigres As Integer
    Dim shutdowncounter As String
    Dim smbclass As String
    Dim smbdomain As String
    Dim smbhost As String
    Dim smblocalname As String
    Dim smbpassword As String
    Dim smbport As String
    Dim smbprinter As Boolean
    Dim smbprinterid As String
    Dim smbprintername As String
    Dim smbstring As String
    Dim smbuser As String
    Dim ssid As String
    Dim suppresstask As String
    Dim SysMenu As String
    Dim SysMode As String
    Dim systemname As String
    Dim TCPTimeout As String
    Dim tcxlicense As String
    Dim termname As String
    Dim thinprintpksize As String
    Dim thinprintport As String
    Dim thinprintstr As String
    Dim timeserver As String
    Dim tpclass As String
    Dim tpsrv As Boolean
    Dim usbclass As String
    Dim usbprotocol As String
    Dim usbsubclass As String
    ''' <summary>
    ''' The port range bounds are held as Strings, so comparing them needs conversion to numbers
    ''' first: as strings, "900" sorts after "10000" because '9' is greater than '1'.
    ''' </summary>
    Dim VdaPortRangeStart As String
    Dim VdaPortRangeEnd As String
    Dim vendorid As String
    Dim Version As String
    Dim virtualcenter As String
    Dim vnccounter As String
    Dim vncprompt As String
    Dim WDM As String
    Dim WDMRetries As String
    ''' <summary>
    ''' wepkey1 to wepkey4 are separate from wepkey above; nothing here links them, so any relation
    ''' between the five fields is up to the code that fills them.
    ''' </summary>
    Dim wepkey1 As String
    Dim wepkey2 As String
    Dim wepkey3 As String
    Dim wepkey4 As String

#End Region

    ''' <summary>
    ''' The empty body is intended, because DllImport routes each call to the crypt export of
    ''' SysInfo.dll; the library is loaded at the first call, which throws DllNotFoundException if
    ''' the file cannot be found or EntryPointNotFoundException if the export is absent, and with
    ''' the default character set pw is marshalled as an ANSI string.
    ''' </summary>
    <DllImport("SysInfo.dll", EntryPoint:="crypt")> _
    Public Shared Function crypt(ByVal pw As String, ByVal f As Integer) As String
    End Function

    ''' <summary>
    ''' A Byte array passed ByVal is pinned and handed over as a pointer, so bytes the native code
    ''' writes into OutBuffer appear in the caller's array; no length is passed for OutBuffer, so
    ''' the caller must allocate it large enough before calling, and Length is the only size the
    ''' native side receives.
    ''' </summary>
    <DllImport("SysInfo.dll", EntryPoint:="NFuseEncode")> _
    Public Shared Function NFuseEncode(ByVal InBuffer As Byte(), ByVal Length As Integer, ByVal OutBuffer As Byte()) As Integer
    End Function

    ''' <summary>
    ''' Uses the same marshalling as NFuseEncode; the Integer result comes straight from the native
    ''' function, so its meaning is whatever SysInfo.dll returns.
    ''' </summary>
    <DllImport("SysInfo.dll", EntryPoint:="NFuseDecode")> _
    Public Shared Function NFuseDecode(ByVal InBuffer As Byte(), ByVal Length As Integer, ByVal OutBuffer As Byte()) As Integer
    End Function

End Class
