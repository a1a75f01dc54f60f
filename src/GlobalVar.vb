''' <summary>
''' Holds the program's shared state as public module-level members, so any form can read and write
''' it without passing it along: session objects for each protocol, ArrayLists that collect session
''' definitions, per-protocol session counters, answers gathered by the setup wizard, and
''' per-product open/index/edit flags. The nested classes are plain field containers, one per
''' session protocol, and are grouped under the XML import/export region. A WakeOnLAN helper sends a
''' broadcast wake-up packet built from a hex MAC string. ICA_host_or_app reads guilanguage in its
''' constructor, so that value must be set before the form is created.
''' </summary>
Module GlobalVar
    ') = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = ='
    ') Dieses Modul enthält alle globalen Variablen und dient zur Datenhaltung aller Konfigurationsdaten               ='
    ') = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = ='
    Public i As ica
    Public io As ica
    Public ctx As ica
    Public r As rdp
    Public ro As rdp
    ''' <summary>
    ''' These v7-prefixed variables hold one instance of each session class. They are declared
    ''' without New, so each stays Nothing until some code assigns an object. Reading a field
    ''' through them before that assignment throws a NullReferenceException.
    ''' </summary>
    Public v7ica As ica
    Public v7rdp As rdp
    Public v7fire As fire
    Public v7ssh As ssh
    Public v7tec As tec
    Public v7vdm As vdm
    Public v7vnc As vnc
    Public v7xdmcp As xdmcp
    Public v7ICASessionHotkeyenable As Boolean
    ''' <summary>
    ''' The l-prefixed variables and their paired second variables of the same type likewise start
    ''' as Nothing. Two variables of one type may point at the same object or at different ones,
    ''' depending on what the assigning code does.
    ''' </summary>
    Public lica As ica
    Public lrdp As rdp
    Public lfire As fire
    Public fo As fire
    Public lssh As ssh
    Public ssho As ssh
    Public ltec As tec
    Public teco As tec
    Public lvnc As vnc
    Public vo As vnc
    Public lxdmcp As xdmcp
    Public xo As xdmcp
    Public lnx As nx
    Public no As nx
    Public vd As vdm
    Public lcustom As custom
    Public cust As custom
    ''' <summary>
    ''' Both devicelist and item1 hold a reference to a single ListViewItem, not a collection of
    ''' items.
    ''' </summary>
    Public devicelist As ListViewItem
    Public resuiconfig As String
    Public resexperience As String
    Public item1 As ListViewItem
    Public displaywnos As Boolean
    Public displaywlx As Boolean
    ''' <summary>
    ''' The ICA_host_or_app constructor passes this to New CultureInfo before InitializeComponent.
    ''' If it is still Nothing, that throws ArgumentNullException. If it is not a recognised culture
    ''' name, it throws CultureNotFoundException, so the form cannot open.
    ''' </summary>
    Public guilanguage As String
    ''' <summary>
    ''' Each list is created when the module initialises, so it is never Nothing at first use.
    ''' ArrayList is untyped, so items come back as Object and must be cast to the matching session
    ''' class. Nothing stops an item of the wrong type from being added.
    ''' </summary>
    Public globalrdpArray As New ArrayList
    Public globallrdpArray As New ArrayList
    Public globalicaArray As New ArrayList
    Public globallicaArray As New ArrayList
    Public globallfireArray As New ArrayList
    Public globallsshArray As New ArrayList
    Public globallvncArray As New ArrayList
    Public globallxdmcpArray As New ArrayList
    Public globallnxArray As New ArrayList
    Public globalltecArray As New ArrayList
    Public globalv7customArray As New ArrayList
    Public globalv7fireArray As New ArrayList
    Public globalv7icaArray As New ArrayList
    Public globalv7rdpArray As New ArrayList
    Public globalv7sshArray As New ArrayList
    Public globalv7tecArray As New ArrayList
    Public globalv7vncArray As New ArrayList
    Public globalv7vdmArray As New ArrayList
    Public globalv7xdmcpArray As New ArrayList
    ''' <summary>
    ''' The counters start at 1 rather than 0, so the first session of a kind is counted as 1.
    ''' </summary>
    Public icasessioncounter As Integer = 1
    Public rdpsessioncounter As Integer = 1
    Public licasessioncounter As Integer = 1
    Public lrdpsessioncounter As Integer = 1
    Public lffsessioncounter As Integer = 1
    Public lsshsessioncounter As Integer = 1
    Public lvncsessioncounter As Integer = 1
    Public lxdmcpsessioncounter As Integer = 1
    Public lnxsessioncounter As Integer = 1
    Public ltecsessioncounter As Integer = 1
    Public lvdmsessioncounter As Integer = 1
    ''' <summary>
    ''' Only xenith_used and showsplash get explicit initial values. The other Booleans here default
    ''' to False, and the Strings default to Nothing.
    ''' </summary>
    Public xenith_used As Boolean = False
    Public Cancled As Boolean
    Public showsplash As Boolean = True
    Public settings_path As String
    Public wizard_active As Boolean

    ''' <summary>
    ''' These wizard answers are held in separate named fields rather than in a session object. The
    ''' Strings are Nothing until the wizard or other code assigns them, and the select flags
    ''' default to False.
    ''' </summary>
    Public wizard_add_domain As String
    Public wizard_CB_domain As String
    Public wizard_CB_IP As String
    Public wizard_CB_select As Boolean
    Public wizard_FF_description As String
    Public wizard_FF_mode As String
    Public wizard_FF_resolution As String
    Public wizard_FF_select As Boolean
    Public wizard_FF_url As String
    Public wizard_keyboard As String
    Public wizard_privilege As String
    Public wizard_RDS_Description As String
    Public wizard_RDS_domain As String
    Public wizard_RDS_IP As String
    ''' <summary>
    ''' The password is held as an ordinary String field like the other wizard values.
    ''' </summary>
    Public wizard_RDS_Password As String
    Public wizard_RDS_select As Boolean
    Public wizard_RDS_User As String
    Public wizard_resolution As String
    ''' <summary>
    ''' There are four fixed city slots and sixteen region slots, each a separate field. Supporting
    ''' more entries means declaring new fields and changing every place that reads them by name.
    ''' </summary>
    Public wizard_suse_timezonecity1 As String
    Public wizard_suse_timezonecity2 As String
    Public wizard_suse_timezonecity3 As String
    Public wizard_suse_timezonecity4 As String
    Public wizard_suse_timezoneregion1 As String
    Public wizard_suse_timezoneregion2 As String
    Public wizard_suse_timezoneregion3 As String
    Public wizard_suse_timezoneregion4 As String
    Public wizard_suse_timezoneregion5 As String
    Public wizard_suse_timezoneregion6 As String
    Public wizard_suse_timezoneregion7 As String
    Public wizard_suse_timezoneregion8 As String
    Public wizard_suse_timezoneregion9 As String
    Public wizard_suse_timezoneregion10 As String
    Public wizard_suse_timezoneregion11 As String
    Public wizard_suse_timezoneregion12 As String
    Public wizard_suse_timezoneregion13 As String
    Public wizard_suse_timezoneregion14 As String
    Public wizard_suse_timezoneregion15 As String
    Public wizard_suse_timezoneregion16 As String
    Public wizard_timemode As Boolean
    Public wizard_timeserver As String
    Public wizard_timezone As String
    Public wizard_view_desktop As String
    Public wizard_View_domain As String
    Public wizard_View_IP As String
    Public wizard_view_password As String
    Public wizard_view_portselect As Boolean
    Public wizard_View_select As Boolean
    Public wizard_view_username As String
    Public wizard_XA_domain As String
    Public wizard_XA_IP As String
    Public wizard_XA_PubApp As String
    Public wizard_XA_PubApp_select As Boolean
    Public wizard_XA_seamless As Boolean
    Public wizard_XA_select As Boolean
    Public wizard_XD_Domain As String
    Public wizard_XD_IP As String
    Public wizard_XD_select As Boolean

    '---------------------------------------------------------------------------------------------------------------------
    ' Dim Zuweisung global für Produkte
    '---------------------------------------------------------------------------------------------------------------------
    Public wtos_ica_open As Boolean
    ''' <summary>
    ''' Each product gets a group of four: an open flag, an idx value, an edit flag and an index
    ''' value. Only index is given an explicit 0, but idx also starts at 0 because that is the
    ''' Integer default, so the two begin equal.
    ''' </summary>
    Public wtos_ica_idx As Integer
    Public wtos_ica_edit As Boolean
    Public wtos_ica_index As Integer = 0

    Public wtos_rdp_open As Boolean
    Public wtos_rdp_idx As Integer
    Public wtos_rdp_edit As Boolean
    Public wtos_rdp_index As Integer = 0

    ''' <summary>
    ''' The Firefox group declares its open flag after the other three and names it with ff instead
    ''' of firefox. The same four kinds of value are still present.
    ''' </summary>
    Public linux_firefox_idx As Integer
    Public linux_firefox_edit As Boolean
    Public linux_firefox_index As Integer = 0
    Public linux_ff_open As Boolean

    Public linux_ica_open As Boolean
    Public linux_ica_idx As Integer
    Public linux_ica_edit As Boolean
    Public linux_ica_index As Integer = 0

    Public linux_rdp_open As Boolean
    Public linux_rdp_idx As Integer
    Public linux_rdp_edit As Boolean
    Public linux_rdp_index As Integer = 0

    Public linux_tec_open As Boolean
    Public linux_tec_idx As Integer
    Public linux_tec_edit As Boolean
    Public linux_tec_index As Integer = 0

    Public linux_xdmcp_open As Boolean
    Public linux_xdmcp_idx As Integer
    Public linux_xdmcp_edit As Boolean
    Public linux_xdmcp_index As Integer = 0

    Public linux_nx_open As Boolean
    Public linux_nx_idx As Integer
    Public linux_nx_edit As Boolean
    Public linux_nx_index As Integer = 0

    Public linux_vdm_open As Boolean
    Public linux_vdm_idx As Integer
    Public linux_vdm_edit As Boolean
    Public linux_vdm_index As Integer = 0

    Public linux_vnc_open As Boolean
    Public linux_vnc_idx As Integer
    Public linux_vnc_edit As Boolean
    Public linux_vnc_index As Integer = 0

    Public linux_ssh_open As Boolean
    Public linux_ssh_idx As Integer
    Public linux_ssh_edit As Boolean
    Public linux_ssh_index As Integer = 0

    Public linux_custom_open As Boolean
    Public linux_custom_idx As Integer
    Public linux_custom_edit As Boolean
    Public linux_custom_index As Integer = 0

    Public newconfig As Boolean

#Region "XML_Import / Export Klassen"
    '---------------------------------------------------------------------------------------------------------------------
    ' Klasse zur Abbild der ica Datenstruktur
    '---------------------------------------------------------------------------------------------------------------------
    Public Class ica
        ''' <summary>
        ''' The ica class, like the other session classes, has public fields only: no constructor,
        ''' validation or behaviour. A new instance has every String set to Nothing and every
        ''' Boolean set to False until assigned.
        ''' </summary>
        Public access As String
        Public alternate As Boolean
        Public appendname As Boolean
        Public application As String
        Public autoconnect As Boolean
        ''' <summary>
        ''' Auto-connect is stored twice: as the Boolean autoconnect and as the String
        ''' autoconnectwtos. Code copying between them must convert the type.
        ''' </summary>
        Public autoconnectwtos As String
        Public bandwidth As Boolean
        Public basedir As String
        Public branchrepeater As Boolean
        Public browser As String
        Public cheetah As Boolean
        Public colors As String
        Public comdevice As String
        Public command As String
        Public comport As String
        Public description As String
        Public device As String
        Public directory As String
        ''' <summary>
        ''' Here disablesound is a Boolean but encryption is a String. The rdp class reverses both
        ''' types, so values cannot be assigned directly between the two classes.
        ''' </summary>
        Public disablesound As Boolean
        Public domain As String
        Public drive As String
        Public driveletterseq As String
        Public encryption As String
        Public encryptpass As Boolean
        Public encryptuser As Boolean
        Public fontsmoothing As Boolean
        Public fullscreen As Boolean
        Public host As String
        ''' <summary>
        ''' The hot and shifthot fields run from 1 to 14 each, and are declared in text order (1,
        ''' 10, 11, …, 2, 3). Their declaration order therefore does not match their numeric order.
        ''' </summary>
        Public hot1 As String
        Public hot10 As String
        Public hot11 As String
        Public hot12 As String
        Public hot13 As String
        Public hot14 As String
        Public hot2 As String
        Public hot3 As String
        Public hot4 As String
        Public hot5 As String
        Public hot6 As String
        Public hot7 As String
        Public hot8 As String
        Public hot9 As String
        Public httpbrowsing As Boolean
        Public icaoffscreen As Boolean
        Public icon As String
        Public keepalive As String
        Public linuxhttpbrowsing As String
        Public localcopy As Boolean
        Public logonmode As String
        Public mapusbdev As Boolean
        Public mapusbunderz As Boolean
        Public mfserver As String
        Public mouseqtimer As String
        Public overscroll As String
        Public password As String
        Public ping As Boolean
        Public proxyserver As String
        Public proxytype As String
        Public reconnect As String
        Public reducer As Boolean
        Public resolution As String
        Public sessionreliability As Boolean
        Public shifthot1 As String
        Public shifthot10 As String
        Public shifthot11 As String
        Public shifthot12 As String
        Public shifthot13 As String
        Public shifthot14 As String
        Public shifthot2 As String
        Public shifthot3 As String
        Public shifthot4 As String
        Public shifthot5 As String
        Public shifthot6 As String
        Public shifthot7 As String
        Public shifthot8 As String
        Public shifthot9 As String
        Public showdesktop As Boolean
        Public showmenu As Boolean
        Public smartcard As Boolean
        Public sound As Boolean
        Public startmenutitel As String
        Public unisession As Boolean
        Public unmapclip As Boolean
        Public unmapprinter As Boolean
        Public unmapserial As Boolean
        Public unmapusb As Boolean
        Public username As String
    End Class
    '---------------------------------------------------------------------------------------------------------------------
    ' Klassen zur Abbild der Citrix od. Wyse Datenstruktur
    ' das System speichert und importiert die Wyse Session Definitionen über die ICA Funktion
    '---------------------------------------------------------------------------------------------------------------------
    Public Class rdp
        ''' <summary>
        ''' Most field names match those in ica, but several differ in type. For example,
        ''' autoconnect is a String here, and the Boolean lxautoconnect sits beside it.
        ''' </summary>
        Public animation As Boolean
        Public audio As String
        Public audioquality As String
        Public audiorec As Boolean
        Public autoconnect As String
        Public bandwidth As Boolean
        Public basedir As String
        Public cheetah As Boolean
        Public colors As String
        Public comdevice As String
        Public command As String
        Public comport As String
        Public console As Boolean
        Public content As Boolean
        Public description As String
        Public device As String
        Public directory As String
        Public disablesound As String
        Public domain As String
        Public drives As String
        Public encryption As Boolean
        Public encryptpass As Boolean
        Public encryptuser As Boolean
        Public experience As String
        Public fontsmoothing As Boolean
        Public fullscreen As Boolean
        Public host As String
        Public icon As String
        Public keepalive As String
        Public localcopy As Boolean
        Public lptdevice As String
        Public lptport As String
        Public lxautoconnect As Boolean
        Public mapusbdev As Boolean
        Public mouseqtimer As String
        Public password As String
        Public ping As Boolean
        Public protocol As String
        Public rdplogonbox As Boolean
        Public reconnect As String
        Public reducer As Boolean
        Public resolution As String
        Public showdesktop As Boolean
        Public showmenu As Boolean
        Public smartcard As Boolean
        Public sound As Boolean
        Public startmenutitel As String
        Public theme As Boolean
        Public unisession As Boolean
        Public unmapclip As Boolean
        Public unmapprinter As Boolean
        Public unmapserial As Boolean
        Public unmapusb As Boolean
        Public username As String
        Public wallpaper As Boolean
    End Class
    ''' <summary>
    ''' This class has no host field; the target is held in URL, with mode and resolution kept as
    ''' Strings.
    ''' </summary>
    Public Class fire
        Public autoconnect As Boolean
        Public autologin As Boolean
        Public browserprefsurl As String
        Public description As String
        Public icon As String
        Public localcopy As Boolean
        Public mode As String
        Public reconnect As String
        Public resolution As String
        Public showdesktop As Boolean
        Public showmenu As Boolean
        Public startmenutitel As String
        Public URL As String
    End Class
    ''' <summary>
    ''' This class adds file, script and terminal settings. The port and phone values are held as
    ''' Strings, not numbers.
    ''' </summary>
    Public Class tec
        Public autoconnect As Boolean
        Public command As String
        Public description As String
        Public deviceid As String
        Public echo As Boolean
        Public filename As String
        Public filepath As String
        Public fullscreen As Boolean
        Public host As String
        Public icon As String
        Public localcopy As Boolean
        Public phone As String
        Public ping As Boolean
        Public port As String
        Public reconnect As String
        Public resolution As String
        Public scriptname As String
        Public showdesktop As Boolean
        Public showmenu As Boolean
        Public startmenutitel As String
        Public terminalname As String
        Public terminaltype As String
        Public uibuttons As Boolean
        Public uiconfig As String
        Public uimenu As Boolean
        Public uistatus As Boolean
        Public uitoolbar As Boolean
    End Class
    ''' <summary>
    ''' Two user fields exist, username and sshdusername, and the class has no password field.
    ''' </summary>
    Public Class ssh
        Public autoconnect As Boolean
        Public command As String
        Public description As String
        Public filename As String
        Public host As String
        Public icon As String
        Public localcopy As Boolean
        Public ping As Boolean
        Public reconnect As String
        Public showdesktop As Boolean
        Public showmenu As Boolean
        Public sshdusername As String
        Public startmenutitel As String
        Public type As String
        Public username As String
    End Class
    ''' <summary>
    ''' Unlike most session classes, vnc has no icon, showmenu, showdesktop, startmenutitel or
    ''' reconnect field. Code that treats all session types alike must allow for their absence.
    ''' </summary>
    Public Class vnc
        Public autoconnect As Boolean
        Public colors As String
        Public description As String
        Public display As String
        Public filename As String
        Public fullscreen As Boolean
        Public host As String
        Public localcopy As Boolean
        Public password As String
        Public ping As Boolean
    End Class
    ''' <summary>
    ''' Here port is a String, and the usessl and allmonitors flags are Booleans that default to
    ''' False.
    ''' </summary>
    Public Class vdm
        Public allmonitors As Boolean
        Public autoconnect As Boolean
        Public description As String
        Public desktop As String
        Public desktopsize As String
        Public domain As String
        Public fullscreen As Boolean
        Public host As String
        Public interactive As Boolean
        Public localcopy As Boolean
        Public password As String
        Public ping As Boolean
        Public port As String
        Public username As String
        Public usessl As Boolean
    End Class
    ''' <summary>
    ''' The broadcast, chooser and indirect Booleans sit alongside host and program, and all three
    ''' default to False.
    ''' </summary>
    Public Class xdmcp
        Public autoconnect As Boolean
        Public broadcast As Boolean
        Public chooser As Boolean
        Public colors As String
        Public description As String
        Public fullscreen As Boolean
        Public host As String
        Public icon As String
        Public indirect As Boolean
        Public localcopy As Boolean
        Public mode As String
        Public ping As Boolean
        Public program As String
        Public reconnect As String
        Public resolution As String
        Public showdesktop As Boolean
        Public showmenu As Boolean
        Public startmenutitel As String
    End Class
    ''' <summary>
    ''' This is the smallest session class, with six fields and no password.
    ''' </summary>
    Public Class nx
        Public autoconnect As Boolean
        Public description As String
        Public host As String
        Public localcopy As Boolean
        Public ping As Boolean
        Public username As String
    End Class
    Public Class custom
        Public autoconnect As Boolean
        Public command As String
        Public description As String
        Public localcopy As Boolean
        ''' <summary>
        ''' Unlike the other classes, where reconnect is a String, here it is a Boolean. The delay
        ''' is kept separately as the String reconnectseconds, which the caller must parse.
        ''' </summary>
        Public reconnect As Boolean
        Public reconnectseconds As String
        Public useterminal As Boolean
    End Class
#End Region
    ''' <summary>
    ''' MACAddress must be at least 12 hex digits with no separators, because pairs are read at
    ''' offsets 0, 2, … 10. A shorter string throws ArgumentOutOfRangeException. A separator inside
    ''' a pair, as in "00-11-…", makes Byte.Parse throw FormatException. For example, "001122AABBCC"
    ''' yields the bytes 00 11 22 AA BB CC.
    ''' </summary>
    Public Sub WakeOnLAN(ByVal MACAddress As String)

        ' The Using block disposes the UdpClient and its socket when the method ends, including
        ' when the parse inside throws.
        Using ipdp As New Net.Sockets.UdpClient
            Dim pkt As Integer = 0
            ' VB array bounds are inclusive, so this declares 1025 bytes, indexes 0 to 1024, all
            ' starting at zero.
            Dim ipdu(1024) As Byte
            Dim tmp As Integer = 0

            ' The Broadcast option must be set before connecting to the broadcast address. Without
            ' it, the socket refuses to send there.
            ipdp.Client.SetSocketOption(Net.Sockets.SocketOptionLevel.Socket, Net.Sockets.SocketOptionName.Broadcast, 1)
            ipdp.Connect("255.255.255.255", 12287)
            ' Because pkt is incremented before each write, index 0 is left at zero and the six FF
            ' bytes land at indexes 1 to 6.
            For i As Integer = 0 To 5
                pkt += 1
                ipdu(pkt) = &HFF
            Next

            ' The six MAC bytes are written sixteen times, each time starting again from offset 0
            ' of the string. That fills indexes 7 to 102, so 6 + 16 × 6 = 102 bytes are written
            ' after index 0.
            For i As Integer = 0 To 15
                tmp = 0
                For j As Integer = 0 To 5
                    pkt += 1
                    ' The two-character slice is parsed as hexadecimal, so "AA" and "aa" both give
                    ' 170.
                    ipdu(pkt) = Byte.Parse(MACAddress.Substring(tmp, 2), Globalization.NumberStyles.HexNumber)
                    tmp += 2
                Next
            Next
            ' This sends the first 1024 bytes of the buffer. That covers index 0, the 102 written
            ' bytes and trailing zeros, but not the last element at index 1024.
            ipdp.Send(ipdu, 1024)
        End Using
    End Sub
End Module
