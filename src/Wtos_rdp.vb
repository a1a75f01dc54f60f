' Edits one rdp connection entry in the shared globalrdpArray list. On load in edit mode, the form
' fills its controls from the entry at wtos_rdp_idx and decodes the username and password through
' NFuseDecode when their flags are set. Button1 builds a new rdp from the controls, encoding those
' two fields through NFuseEncode, then either appends it or replaces the entry at wtos_rdp_idx,
' and hands a ListViewItem to the caller through GlobalVar.item1. Callers set wtos_rdp_edit and
' wtos_rdp_idx before showing the form; wtos_rdp_index changes only when a new entry is saved.
Imports System.Text


Public Class WTOS_RDP

    Declare Function crypt Lib "SysInfo.dll" (ByVal pw As String, ByVal f As Integer) As String
   

    ''' <summary>
    ''' Writes its result into the caller-supplied OutBuffer; callers here size it to 134 bytes and
    ''' ignore the Integer return.
    ''' </summary>
    Declare Function NFuseEncode Lib "SysInfo.dll" (ByVal InBuffer As Byte(), ByVal Length As Integer, ByVal OutBuffer As Byte()) As Integer

    Declare Function NFuseDecode Lib "SysInfo.dll" (ByVal InBuffer As Byte(), ByVal Length As Integer, ByVal OutBuffer As Byte()) As Integer

    ''' <summary>
    ''' The UI culture is set before InitializeComponent so that the localized resources load in
    ''' guilanguage.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(guilanguage)
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The counter is incremented before it is used, so with wtos_rdp_index at 0 a new entry is
        ' numbered "1." and defaults to description "New1". In edit mode this cancels the
        ' decrement done on load.
        wtos_rdp_index = wtos_rdp_index + 1
        Dim a As Integer
        Dim b As Integer
        Dim c As Integer
        Dim d As Integer


        If wallpaper.Checked = True Then
            a = 1
        End If

        If content.Checked = True Then
            b = 2
        End If
        If animation.Checked = True Then
            c = 4
        End If
        If theme.Checked = True Then
            d = 8
        End If
        ' Builds a bitmask from the four experience boxes, with wallpaper 1, content 2, animation
        ' 4 and theme 8. Unchecked boxes leave their variable at 0, so wallpaper plus theme gives
        ' 9.
        resexperience = a + b + c + d

        r = New rdp
        r.host = Host.Text
        r.description = Description.Text
        r.command = Command.Text
        r.icon = Icons.Text
        r.autoconnect = Autoconnect.Text
        r.reconnect = Reconnect.Text
        r.colors = Colors.Text
        r.fullscreen = Fullscreen.Checked
        r.animation = animation.Checked
        r.content = content.Checked
        r.theme = theme.Checked
        r.wallpaper = wallpaper.Checked

        r.fontsmoothing = Fontsmoothing.Checked
        r.unisession = unisession.Checked
        r.reducer = Reducer.Checked
        r.bandwidth = Bandwidth.Checked
        r.resolution = Resolution.Text
        ' The text is turned into bytes with Encoding.Default and encoded into a 134-byte buffer
        ' (ReDim 133 gives indices 0 to 133). The NUL bytes left in the unused part of the buffer
        ' are stripped after conversion back to a string.
        If encuser.Checked = True Then
            Dim utf8bytes() As Byte
            Dim hash() As Byte
            Dim result As String

            ' Convert input string into a byte array.
            utf8bytes = System.Text.Encoding.Default.GetBytes(Username.Text)

            ' Create a new Byte array to receive the encoded value.
            ReDim hash(133)

            NFuseEncode(utf8bytes, utf8bytes.Length, hash)

            result = System.Text.Encoding.Default.GetString(hash)
            ' Overwriting the textbox means that r.username below stores the encoded form, which
            ' is what the load handler expects to decode.
            Username.Text = Replace(result, vbNullChar, "", 1, -1, CompareMethod.Binary)
        End If
        If encpass.Checked = True Then
            Dim utf8bytes() As Byte
            Dim hash() As Byte
            Dim result As String

            ' Convert input string into a byte array.
            utf8bytes = System.Text.Encoding.Default.GetBytes(Password.Text)

            ' Create a new Byte array to receive the encoded value.
            ReDim hash(133)

            NFuseEncode(utf8bytes, utf8bytes.Length, hash)

            result = System.Text.Encoding.Default.GetString(hash)
            Password.Text = Replace(result, vbNullChar, "", 1, -1, CompareMethod.Binary)
        End If
        r.username = Username.Text
        r.encryptuser = encuser.Checked
        r.password = Password.Text
        r.encryptpass = encpass.Checked
        r.domain = Domain.Text
        r.rdplogonbox = rdplogonbox.Checked
        r.console = Console.Checked
        r.directory = Directory.Text
        r.unmapprinter = unmapprinter.Checked
        r.unmapserial = unmapserial.Checked
        r.smartcard = smartcard.Checked
        r.mapusbdev = mapusbdev.Checked
        r.disablesound = rdpdisablesound.Text
        r.unmapusb = RDPUnmapUSB.Checked
        r.keepalive = keepalive.Text
        ' The value "0" leaves mouseqtimer at whatever a fresh rdp holds, instead of storing "0".
        If rdpmouseqtimer.Text <> "0" Then
            r.mouseqtimer = rdpmouseqtimer.Text
        End If
        r.cheetah = rdpcheetah.Checked
        r.unmapclip = rdpunmapclip.Checked
        r.audioquality = rdpaudioquality.Text
        r.audiorec = rdpaudiorec.Checked
        r.localcopy = localcopy.Checked
        ' New entries are numbered from the running counter. Edited entries are numbered from
        ' their zero-based slot, so wtos_rdp_idx 2 shows as "3.".
        If wtos_rdp_edit = False Then
            Dim item1 As ListViewItem = New ListViewItem(wtos_rdp_index & ".")

            item1.Checked = True
            If r.description = "" Then
                r.description = "New" & wtos_rdp_index
            End If
            item1.SubItems.Add(r.description)
            item1.SubItems.Add(r.host)

            
            ' The item is not added to any list here; the caller picks it up from GlobalVar.item1.
            GlobalVar.item1 = item1
            globalrdpArray.Add(r)
        Else
            Dim item1 As ListViewItem = New ListViewItem(wtos_rdp_idx + 1 & ".")

            item1.Checked = True
            item1.SubItems.Add(r.description)
            item1.SubItems.Add(r.host)

            
            GlobalVar.item1 = item1
            globalrdpArray(wtos_rdp_idx) = r
        End If
        wtos_rdp_edit = False

        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets Cancled for the caller. In edit mode, the increment undoes the decrement from load so
    ''' that the counter is left unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Cancled = True
        If wtos_rdp_edit = True Then
            wtos_rdp_index = wtos_rdp_index + 1
        End If
        Me.Close()
    End Sub

    Private Sub WTOS_RDP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The decrement pairs with the increment in Button1 or Button2, keeping wtos_rdp_index
        ' steady across an edit.
        If wtos_rdp_edit = True Then
            wtos_rdp_index = wtos_rdp_index - 1
            Dim rdp As rdp
            rdp = globalrdpArray(wtos_rdp_idx)
            Host.Text = rdp.host
            Description.Text = rdp.description
            Command.Text = rdp.command
            Icons.Text = rdp.icon
            Autoconnect.Text = rdp.autoconnect
            Reconnect.Text = rdp.reconnect
            Colors.Text = rdp.colors
            Fullscreen.Checked = rdp.fullscreen
            content.Checked = rdp.content
            animation.Checked = rdp.animation
            theme.Checked = rdp.theme
            wallpaper.Checked = rdp.wallpaper
            Fontsmoothing.Checked = rdp.fontsmoothing
            Reducer.Checked = rdp.reducer
            Bandwidth.Checked = rdp.bandwidth
            Resolution.Text = rdp.resolution
            Username.Text = rdp.username
            If rdp.encryptuser = True Then
                Dim utf8bytes() As Byte
                Dim encData_byte() As Byte
                Dim encData_string As String
                Dim enc As Encoding = Encoding.Default

                utf8bytes = enc.GetBytes(rdp.username)
                ReDim encData_byte(133)
                ' Reverses the encoding from Button1. The stored string goes back to
                ' Encoding.Default bytes, is decoded into a 134-byte buffer, and has its trailing
                ' NULs removed before display.
                NFuseDecode(utf8bytes, utf8bytes.Length, encData_byte)
                encData_string = enc.GetString(encData_byte)
                Username.Text = Replace(encData_string, vbNullChar, "", 1, -1, CompareMethod.Binary)
            End If

            ' The checkbox is restored after the text, so a later save encodes again only if the
            ' flag is still checked.
            encuser.Checked = rdp.encryptuser
            Password.Text = rdp.password
            If rdp.encryptpass = True Then
                Dim utf8bytes() As Byte
                Dim encData_byte() As Byte
                Dim encData_string As String
                Dim enc As Encoding = Encoding.Default
                utf8bytes = enc.GetBytes(rdp.password)
                ReDim encData_byte(133)
                NFuseDecode(utf8bytes, utf8bytes.Length, encData_byte)
                encData_string = enc.GetString(encData_byte)
                Password.Text = Replace(encData_string, vbNullChar, "", 1, -1, CompareMethod.Binary)
            End If
            encpass.Checked = rdp.encryptpass
            Domain.Text = rdp.domain
            rdplogonbox.Checked = rdp.rdplogonbox
            Console.Checked = rdp.console
            Directory.Text = rdp.directory
            unisession.Checked = rdp.unisession
            unmapprinter.Checked = rdp.unmapprinter
            unmapserial.Checked = rdp.unmapserial

            smartcard.Checked = rdp.smartcard
            mapusbdev.Checked = rdp.mapusbdev
            rdpdisablesound.Text = rdp.disablesound
            RDPUnmapUSB.Checked = rdp.unmapusb
            keepalive.Text = rdp.keepalive
            rdpmouseqtimer.Text = rdp.mouseqtimer
            rdpcheetah.Checked = rdp.cheetah
            rdpunmapclip.Checked = rdp.unmapclip
            rdpaudioquality.Text = rdp.audioquality
            rdpaudiorec.Checked = rdp.audiorec
            localcopy.Checked = rdp.localcopy
        End If

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        ' Shows whatever the password box currently holds, which is the decoded text after an edit
        ' load.
        MessageBox.Show("The password is: " + Password.Text)

    End Sub
End Class
