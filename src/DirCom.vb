Imports System.Net
Imports System.Net.Sockets
Imports System.Net.Sockets.UDPClient

Imports System.Text

Imports System.Text.RegularExpressions
Imports System.ComponentModel
Imports System.Web
''' <summary>
''' Form that sends one chosen command to every host from the start to the end address, opening one
''' TCP connection per host. TextChanged handlers copy the inputs into fields, and the send code
''' reads those fields, not the controls.
''' </summary>
Public Class DirCom
    'variable für ip eingabe prüfung
    Dim startipstr, startport As String
    Dim endipstr, endport As String
    Dim ipcounterstart, startoktett, endoktett, ipcounterend As String
    Dim j As Integer
    Dim n As Integer
    Dim net As String
    Dim UrlEncoded As StringBuilder = New StringBuilder
    ''' <summary>
    ''' Characters kept literal when a payload is encoded. They separate the fields of a command,
    ''' and only the text between them is URL-encoded.
    ''' </summary>
    Dim reserved() As Char = {"?"c, "="c, "&"c, "|"c}
    Dim SomeBytes As [Byte]() = Nothing
    Dim i As Integer = 0
    Dim wtosreboot As String = "&V52&CI=59|RB=1"
    Dim cereboot As String = "&V52&CI=59|RB=1|MT=3||HS=1.1.1.1|"
    Dim lxreboot As String = "&V52&CI=59|RB=1"
    Dim XPreboot As String = "&V52&CI=59|RB=1|MT=3||HS=1.1.1.1|"
    Dim shutdown As String = "&V52&CI=59|RB=0|MT=3||HS=1.1.1.1|"
    Dim Reboot As String 
    ''' <summary>
    ''' Refresh and find payloads are built around the server text. For example, server "srv" gives
    ''' "&amp;V51&amp;HS=srv|PO=80" and "&amp;V50|HS=srv|PO=80|NEW=1".
    ''' </summary>
    Dim clntrefresh1 As String = "&V51&HS="
    Dim clntrefresh2 As String = "|PO=80"
    Dim clntrefresh As String 
    Dim clntfind1 As String = "&V50|HS="
    Dim clntfind2 As String = "|PO=80|NEW=1"
    Dim clntfind As String
    Dim clntrename1 As String = "&V56&CI=56|CN="
    Dim clntrename As String
    Dim wtos_wdm_refresh_srv As String
    Dim wtos_wdm_find_srv As String
    Dim wtos_wdm_new_name As String
    Dim message As String
    Public Const MAC_ADDR_BYTES As Integer = 6
    Private Const PORT_BROADCAST As Integer = 2304

    ''' <summary>
    ''' Closes Auswahl as soon as this form loads. BackBtn shows it again.
    ''' </summary>
    Public Sub DirCom_load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Auswahl.Close()
    End Sub
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub


    Private Sub SendBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendBtn.Click
        'soecket erstellen
        Dim sock As Object = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        sock.ReceiveTimeout = 1000

        ' For a VB string, = Nothing is also true for "", so an empty or cleared end address means
        ' a single host: the start address.
        If endipstr = Nothing Then
            endipstr = startipstr
        End If

        ' Empty ports fall back to 80. Only startport is used as the destination port below.
        If startport = Nothing Then
            startport = "80"
        End If

        If endport = Nothing Then
            endport = "80"
        End If
        net = Nothing
        message = Nothing
        Dim pattern As String
        ' Splits an address into its first three octets (ip) and its last octet (lastokt), e.g.
        ' "w.x.y.20" gives net "w.x.y" and "20". Only the start address supplies net. From the end
        ' address only the last octet is taken, so a range stays inside one network. Start 20 and
        ' end 25 reach six hosts.
        pattern = "(?<ip>\d{1,3}.\d{1,3}.\d{1,3}).(?<lastokt>\d{1,3})"
        ' Wake-on-LAN works from the MAC box, so address parsing is skipped for it.
        If Btn_WTOS_WOL.Checked = False And Btn_LX_WOL.Checked = False Then
            Dim matchstart As Match = Regex.Match(startipstr, pattern)
            Dim matchend As Match = Regex.Match(endipstr, pattern)
            If matchstart.Success Then
                Dim ip As String = matchstart.Groups("ip").Value
                net = ip
                Dim okt As String = matchstart.Groups("lastokt").Value
                ipcounterstart = okt
                startoktett = okt


            End If
            If matchend.Success Then
                Dim ip As String = matchend.Groups("ip").Value
                Dim okt As String = matchend.Groups("lastokt").Value
                ipcounterend = okt
                endoktett = okt


            End If
        End If

        ' These are separate Ifs, not ElseIf, so each checked action runs in turn. The
        ' CheckedChanged handlers keep buttons of the two tabs from being checked together.
        If Btn_WTOS_Reboot.Checked = True Then
            Reboot = wtosreboot
            clnt_reboot()
        End If

        If Btn_LX_Reboot.Checked = True Then
            Reboot = lxreboot
            clnt_reboot()
        End If

        If Btn_WTOS_Shutdown.Checked = True Or Btn_LX_Shutdown.Checked = True Then
            clnt_shutdown()

        End If

        If Btn_WTOS_Refresh.Checked = True Or Btn_LX_Refresh.Checked = True Then
            clnt_refresh()
        End If


        If Btn_WTOS_find.Checked = True Or Btn_LX_Find.Checked = True Then
            clnt_find()
        End If

        If Btn_WTOS_Rename.Checked = True Then
            clnt_rename()

        End If
        If Btn_WTOS_WOL.Checked = True Then
            Call WakeOnLAN(WTOS_MAC.Text)

        End If
        If Btn_LX_WOL.Checked = True Then
            Call WakeOnLAN(LX_MAC.Text)
        End If
        If Btn_LX_Execute.Checked = True Then
            clnt_execute()
        End If
        If Btn_LX_Change.Checked = True Then
            clnt_change()
        End If


    End Sub

    Private Sub BackBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackBtn.Click
        showsplash = False
        Auswahl.Show()

        Close()
    End Sub

    ''' <summary>
    ''' ExitBtn is also the form's CancelButton, so Esc ends the whole application, not just this
    ''' form.
    ''' </summary>
    Private Sub ExitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitBtn.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Application.Exit()

    End Sub
    ''' <summary>
    ''' Sends the payload in Reboot, set by the caller, to each host in the range. The octet strings
    ''' convert to numbers at run time. If the start octet is greater than the end octet, no host is
    ''' contacted.
    ''' </summary>
    Private Sub clnt_reboot()
        'soecket erstellen

        For n = ipcounterstart To ipcounterend

            ' Declared As Object, so members are bound at run time. A misspelled member fails only
            ' when its line runs, and the Catch turns that into message.
            Dim sock As Object = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            ' i, j and UrlEncoded are fields shared by every send method. i must be reset and the
            ' builder cleared for each host, or the previous payload would be appended.
            i = 0
            UrlEncoded.Clear()
            Try

                ' Example: "&V51&HS=srv one|PO=80" becomes "&V51&HS=srv+one|PO=80". The space is
                ' encoded, while &, = and | stay literal. A server or name typed by the user that
                ' contains ?, =, & or | is sent unencoded, so it splits into extra fields.
                Do While i < Reboot.Length

                    j = Reboot.IndexOfAny(reserved, i)
                    ' No separator is left, so the rest is encoded and the loop stops. Without
                    ' Exit Do, i would stay unchanged and the loop would never end.
                    If j = -1 Then
                        UrlEncoded.Append(HttpUtility.UrlEncode(Reboot.Substring(i, Reboot.Length - i)))
                        Exit Do 'or goto@or prepare revers by one
                    End If
                    UrlEncoded.Append(HttpUtility.UrlEncode(Reboot.Substring(i, j - i)))
                    UrlEncoded.Append(Reboot.Substring(j, 1))
                    i = j + 1

                Loop
                SomeBytes = Encoding.UTF8.GetBytes(UrlEncoded.ToString())
                Dim ipep As New IPEndPoint(IPAddress.Parse(net & "." & n), Convert.ToInt16(startport))


                sock.Connect(ipep)


                ' The socket is already connected, so the bytes go over that connection.
                sock.SendTo(SomeBytes, ipep)

                Dim received As Integer = 0 ' to check if received bytes is 0
                Dim Buffer() As Byte = New [Byte](1023) {}


                'ABBRUCH 
                Do
                    ' The reply is read into Buffer and discarded. The loop ends when the client
                    ' closes the connection (0 bytes) or a receive times out. After the first read
                    ' the timeout drops to 3 ms, so a timeout ends the wait through the Catch.
                    received = sock.Receive(Buffer)
                    sock.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, 3)


                Loop While received <> 0

            Catch e As Exception
                ' An error from one host does not stop the range, and only the text of the last
                ' one is kept. SendBtn_Click clears message before each send.
                message = e.Message
            Finally
                sock.close()
            End Try


        Next
         ' One summary box for the whole range, shown after every host was tried.
         MessageBox.Show("Reboot has been send with following message received:" & vbCrLf & message)
        ipcounterstart = startoktett
    End Sub
    ''' <summary>
    ''' Same pattern as clnt_reboot, with the fixed shutdown payload used for both client types.
    ''' </summary>
    Private Sub clnt_shutdown()
        'soecket erstellen
        For n = ipcounterstart To ipcounterend
            Dim sock As Object = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            i = 0
            UrlEncoded.Clear()
            Try

                Do While i < shutdown.Length

                    j = shutdown.IndexOfAny(reserved, i)
                    If j = -1 Then
                        UrlEncoded.Append(HttpUtility.UrlEncode(shutdown.Substring(i, shutdown.Length - i)))
                        Exit Do 'or goto@or prepare revers by one
                    End If
                    UrlEncoded.Append(HttpUtility.UrlEncode(shutdown.Substring(i, j - i)))
                    UrlEncoded.Append(shutdown.Substring(j, 1))
                    i = j + 1

                Loop
                SomeBytes = Encoding.UTF8.GetBytes(UrlEncoded.ToString())
                Dim ipep As New IPEndPoint(IPAddress.Parse(net & "." & n), Convert.ToInt16(startport))


                sock.Connect(ipep)


                sock.SendTo(SomeBytes, ipep)

                Dim received As Integer = 0 ' to check if received bytes is 0
                Dim Buffer() As Byte = New [Byte](1023) {}


                'ABBRUCH 
                Do
                    received = sock.Receive(Buffer)
                    sock.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, 3)


                Loop While received <> 0
            Catch e As Exception
                message = e.Message
            Finally
                sock.close()
            End Try
        Next
        MessageBox.Show("Shutdown has been send with following message received:" & vbCrLf & message)
        ipcounterstart = startoktett
    End Sub
    ''' <summary>
    ''' Builds the payload from the server text cached from WTOS_WDM_refresh. If that box was never
    ''' edited the field is Nothing, and &amp; turns it into an empty server part. After the first
    ''' read the receive timeout is 300 ms.
    ''' </summary>
    Private Sub clnt_refresh()
        'soecket erstellen
        clntrefresh = clntrefresh1 & wtos_wdm_refresh_srv & clntrefresh2
        For n = ipcounterstart To ipcounterend
            Dim sock As Object = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            i = 0
            UrlEncoded.Clear()
            Try

                Do While i < clntrefresh.Length

                    j = clntrefresh.IndexOfAny(reserved, i)
                    If j = -1 Then
                        UrlEncoded.Append(HttpUtility.UrlEncode(clntrefresh.Substring(i, clntrefresh.Length - i)))
                        Exit Do 'or goto@or prepare revers by one
                    End If
                    UrlEncoded.Append(HttpUtility.UrlEncode(clntrefresh.Substring(i, j - i)))
                    UrlEncoded.Append(clntrefresh.Substring(j, 1))
                    i = j + 1

                Loop
                SomeBytes = Encoding.UTF8.GetBytes(UrlEncoded.ToString())
                Dim ipep As New IPEndPoint(IPAddress.Parse(net & "." & n), Convert.ToInt16(startport))


                sock.Connect(ipep)


                sock.SendTo(SomeBytes, ipep)

                Dim received As Integer = 0 ' to check if received bytes is 0
                Dim Buffer() As Byte = New [Byte](1023) {}


                'ABBRUCH 
                Do
                    received = sock.Receive(Buffer)
                    sock.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, 300)


                Loop While received <> 0
                
            Catch e As Exception
                message = e.Message

            Finally
                sock.close()
            End Try

        Next
        MessageBox.Show("Refresh has been send with following message received:" & vbCrLf & message)
        ipcounterstart = startoktett
    End Sub

    ''' <summary>
    ''' Same as clnt_refresh, with the server text cached from WTOS_WDM_find.
    ''' </summary>
    Private Sub clnt_find()
        'soecket erstellen
        clntfind = clntfind1 & wtos_wdm_find_srv & clntfind2
        For n = ipcounterstart To ipcounterend
            Dim sock As Object = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            i = 0
            UrlEncoded.Clear()
            Try

                Do While i < clntfind.Length

                    j = clntfind.IndexOfAny(reserved, i)
                    If j = -1 Then
                        UrlEncoded.Append(HttpUtility.UrlEncode(clntfind.Substring(i, clntfind.Length - i)))
                        Exit Do 'or goto@or prepare revers by one
                    End If
                    UrlEncoded.Append(HttpUtility.UrlEncode(clntfind.Substring(i, j - i)))
                    UrlEncoded.Append(clntfind.Substring(j, 1))
                    i = j + 1

                Loop
                SomeBytes = Encoding.UTF8.GetBytes(UrlEncoded.ToString())
                Dim ipep As New IPEndPoint(IPAddress.Parse(net & "." & n), Convert.ToInt16(startport))


                sock.Connect(ipep)


                sock.SendTo(SomeBytes, ipep)

                Dim received As Integer = 0 ' to check if received bytes is 0
                Dim Buffer() As Byte = New [Byte](1023) {}


                'ABBRUCH 
                Do
                    received = sock.Receive(Buffer)
                    sock.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, 300)


                Loop While received <> 0

            Catch e As Exception
                message = e.Message
            Finally
                sock.close()
            End Try

        Next
        MessageBox.Show("Find has been send with following message received:" & vbCrLf & message)
        ipcounterstart = startoktett
    End Sub
    ''' <summary>
    ''' The payload is "&amp;V56&amp;CI=56|CN=" followed by the new name, e.g. "a b" is sent as
    ''' "CN=a+b".
    ''' </summary>
    Private Sub clnt_rename()
        'soecket erstellen
        clntrename = clntrename1 & wtos_wdm_new_name
        For n = ipcounterstart To ipcounterend
            Dim sock As Object = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            i = 0
            UrlEncoded.Clear()
            Try

                Do While i < clntrename.Length

                    j = clntrename.IndexOfAny(reserved, i)
                    If j = -1 Then
                        UrlEncoded.Append(HttpUtility.UrlEncode(clntrename.Substring(i, clntrename.Length - i)))
                        Exit Do 'or goto@or prepare revers by one
                    End If
                    UrlEncoded.Append(HttpUtility.UrlEncode(clntrename.Substring(i, j - i)))
                    UrlEncoded.Append(clntrename.Substring(j, 1))
                    i = j + 1

                Loop
                SomeBytes = Encoding.UTF8.GetBytes(UrlEncoded.ToString())
                Dim ipep As New IPEndPoint(IPAddress.Parse(net & "." & n), Convert.ToInt16(startport))


                sock.Connect(ipep)


                sock.SendTo(SomeBytes, ipep)

                Dim received As Integer = 0 ' to check if received bytes is 0
                Dim Buffer() As Byte = New [Byte](1023) {}


                'ABBRUCH 
                Do
                    received = sock.Receive(Buffer)
                    sock.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, 300)


                Loop While received <> 0
            Catch e As Exception
                message = e.Message
            Finally
                sock.close()
            End Try

        Next

        MessageBox.Show("Rename has been send with following message received:" & vbCrLf & message)
        ipcounterstart = startoktett
    End Sub
    Private Sub clnt_change()
        'soecket erstellen

        For n = ipcounterstart To ipcounterend
            Dim sock As Object = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            i = 0
            UrlEncoded.Clear()
            Try

                Do While i < Reboot.Length

                    j = Reboot.IndexOfAny(reserved, i)
                    If j = -1 Then
                        UrlEncoded.Append(HttpUtility.UrlEncode(Reboot.Substring(i, Reboot.Length - i)))
                        Exit Do 'or goto@or prepare revers by one
                    End If
                    UrlEncoded.Append(HttpUtility.UrlEncode(Reboot.Substring(i, j - i)))
                    UrlEncoded.Append(Reboot.Substring(j, 1))
                    i = j + 1

                Loop
                SomeBytes = Encoding.UTF8.GetBytes(UrlEncoded.ToString())
                Dim ipep As New IPEndPoint(IPAddress.Parse(net & "." & n), Convert.ToInt16(startport))


                sock.Connect(ipep)


                sock.SendTo(SomeBytes, ipep)

                Dim received As Integer = 0 ' to check if received bytes is 0
                Dim Buffer() As Byte = New [Byte](1023) {}


                'ABBRUCH 
                Do
                    received = sock.Receive(Buffer)
                    sock.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, 300)


                Loop While received <> 0

            Catch e As Exception
                message = e.Message
            Finally
                sock.close()
            End Try

        Next
         MessageBox.Show("Change has been send with following message received:" & vbCrLf & message)

        ipcounterstart = startoktett
    End Sub

    ''' <summary>
    ''' Encodes Reboot, the payload set by the last reboot send. If no reboot was sent yet, Reboot
    ''' is Nothing, so Reboot.Length throws and the error text becomes message.
    ''' </summary>
    Private Sub clnt_execute()
        'soecket erstellen

        For n = ipcounterstart To ipcounterend
            Dim sock As Object = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            i = 0
            UrlEncoded.Clear()
            Try

                Do While i < Reboot.Length

                    j = Reboot.IndexOfAny(reserved, i)
                    If j = -1 Then
                        UrlEncoded.Append(HttpUtility.UrlEncode(Reboot.Substring(i, Reboot.Length - i)))
                        Exit Do 'or goto@or prepare revers by one
                    End If
                    UrlEncoded.Append(HttpUtility.UrlEncode(Reboot.Substring(i, j - i)))
                    UrlEncoded.Append(Reboot.Substring(j, 1))
                    i = j + 1

                Loop
                SomeBytes = Encoding.UTF8.GetBytes(UrlEncoded.ToString())
                Dim ipep As New IPEndPoint(IPAddress.Parse(net & "." & n), Convert.ToInt16(startport))


                sock.Connect(ipep)


                sock.SendTo(SomeBytes, ipep)

                Dim received As Integer = 0 ' to check if received bytes is 0
                Dim Buffer() As Byte = New [Byte](1023) {}


                'ABBRUCH 
                Do
                    received = sock.Receive(Buffer)
                    sock.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReceiveTimeout, 300)


                Loop While received <> 0

            Catch e As Exception
                message = e.Message
            Finally
                sock.close()
            End Try

        Next
        MessageBox.Show("Execute has been send with following message received:" & vbCrLf & message)

        ipcounterstart = startoktett
    End Sub
    ''' <summary>
    ''' Cached for SendBtn_Click, which reads this field rather than the control.
    ''' </summary>
    Private Sub start_URI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start_URI.TextChanged
        startipstr = start_URI.Text
    End Sub

    Private Sub start_Port_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start_Port.TextChanged
        startport = start_Port.Text
    End Sub

    Private Sub end_URI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles end_URI.TextChanged
        endipstr = end_URI.Text
    End Sub

    Private Sub end_Port_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles end_Port.TextChanged
        endport = end_Port.Text
    End Sub
    ''' <summary>
    ''' Typing a server also selects the matching WTOS action, which in turn clears the LX buttons.
    ''' </summary>
    Private Sub WTOS_WDM_refresh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTOS_WDM_refresh.TextChanged
        wtos_wdm_refresh_srv = WTOS_WDM_refresh.Text
        Btn_WTOS_Refresh.Checked = True
    End Sub
    Private Sub WTOS_WDM_find_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTOS_WDM_find.TextChanged
        wtos_wdm_find_srv = WTOS_WDM_find.Text
        Btn_WTOS_find.Checked = True
    End Sub
    Private Sub WTOS_new_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTOS_new.TextChanged
        wtos_wdm_new_name = WTOS_new.Text
        Btn_WTOS_Rename.Checked = True
    End Sub
    ''' <summary>
    ''' Only the action is selected here. WakeOnLAN is given WTOS_MAC.Text when sending. LX_MAC has
    ''' no such handler, so LX Wake-on-LAN must be chosen by hand.
    ''' </summary>
    Private Sub WTOS_MAC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WTOS_MAC.TextChanged
        Btn_WTOS_WOL.Checked = True
    End Sub
    ''' <summary>
    ''' Radio buttons in different group boxes don't exclude each other, so selecting a WTOS action
    ''' unchecks every LX action by hand. Setting Checked to False raises those buttons'
    ''' CheckedChanged, which does nothing when unchecked.
    ''' </summary>
    Private Sub Btn_WTOS_Reboot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_WTOS_Reboot.CheckedChanged
        If Btn_WTOS_Reboot.Checked = True Then

            Btn_LX_Shutdown.Checked = False
            Btn_LX_Refresh.Checked = False
            Btn_LX_WOL.Checked = False
            Btn_LX_Find.Checked = False
            Btn_LX_Execute.Checked = False
            Btn_LX_Change.Checked = False
            Btn_LX_Reboot.Checked = False
        End If
    End Sub

    Private Sub Btn_WTOS_Shutdown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_WTOS_Shutdown.CheckedChanged
        If Btn_WTOS_Shutdown.Checked = True Then

            Btn_LX_Shutdown.Checked = False
            Btn_LX_Refresh.Checked = False
            Btn_LX_WOL.Checked = False
            Btn_LX_Find.Checked = False
            Btn_LX_Execute.Checked = False
            Btn_LX_Change.Checked = False
            Btn_LX_Reboot.Checked = False
        End If
    End Sub


    Private Sub Btn_WTOS_Refresh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_WTOS_Refresh.CheckedChanged
        If Btn_WTOS_Refresh.Checked = True Then

            Btn_LX_Shutdown.Checked = False
            Btn_LX_Refresh.Checked = False
            Btn_LX_WOL.Checked = False
            Btn_LX_Find.Checked = False
            Btn_LX_Execute.Checked = False
            Btn_LX_Change.Checked = False
            Btn_LX_Reboot.Checked = False
        End If
    End Sub
    Private Sub Btn_WTOS_find_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_WTOS_find.CheckedChanged
        If Btn_WTOS_find.Checked = True Then

            Btn_LX_Shutdown.Checked = False
            Btn_LX_Refresh.Checked = False
            Btn_LX_WOL.Checked = False
            Btn_LX_Find.Checked = False
            Btn_LX_Execute.Checked = False
            Btn_LX_Change.Checked = False
            Btn_LX_Reboot.Checked = False
        End If
    End Sub
    Private Sub Btn_WTOS_Rename_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_WTOS_Rename.CheckedChanged
        If Btn_WTOS_Rename.Checked = True Then

            Btn_LX_Shutdown.Checked = False
            Btn_LX_Refresh.Checked = False
            Btn_LX_WOL.Checked = False
            Btn_LX_Find.Checked = False
            Btn_LX_Execute.Checked = False
            Btn_LX_Change.Checked = False
            Btn_LX_Reboot.Checked = False
        End If
    End Sub
    Private Sub Btn_WTOS_WOL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_WTOS_WOL.CheckedChanged
        If Btn_WTOS_WOL.Checked = True Then

            Btn_LX_Shutdown.Checked = False
            Btn_LX_Refresh.Checked = False
            Btn_LX_WOL.Checked = False
            Btn_LX_Find.Checked = False
            Btn_LX_Execute.Checked = False
            Btn_LX_Change.Checked = False
            Btn_LX_Reboot.Checked = False

        End If
    End Sub

    ''' <summary>
    ''' Mirror of the WTOS handlers: an LX action unchecks the WTOS actions.
    ''' </summary>
    Private Sub Btn_LX_Reboot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_LX_Reboot.CheckedChanged
        If Btn_LX_Reboot.Checked = True Then
            Btn_WTOS_Shutdown.Checked = False
            Btn_WTOS_Refresh.Checked = False
            Btn_WTOS_WOL.Checked = False
            Btn_WTOS_find.Checked = False
            Btn_WTOS_Rename.Checked = False


        End If
    End Sub
    Private Sub Btn_LX_Shutdown_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_LX_Shutdown.CheckedChanged
        If Btn_LX_Shutdown.Checked = True Then
            Btn_WTOS_Shutdown.Checked = False
            Btn_WTOS_Refresh.Checked = False
            Btn_WTOS_WOL.Checked = False
            Btn_WTOS_find.Checked = False
            Btn_WTOS_Rename.Checked = False
            Btn_WTOS_Reboot.Checked = False

        End If
    End Sub
    Private Sub Btn_LX_Refresh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_LX_Refresh.CheckedChanged
        If Btn_LX_Refresh.Checked = True Then
            Btn_WTOS_Shutdown.Checked = False
            Btn_WTOS_Refresh.Checked = False
            Btn_WTOS_WOL.Checked = False
            Btn_WTOS_find.Checked = False
            Btn_WTOS_Rename.Checked = False
            Btn_WTOS_Reboot.Checked = False

        End If
    End Sub
    Private Sub Btn_LX_Find_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_LX_Find.CheckedChanged
        If Btn_LX_Find.Checked = True Then
            Btn_WTOS_Shutdown.Checked = False
            Btn_WTOS_Refresh.Checked = False
            Btn_WTOS_WOL.Checked = False
            Btn_WTOS_find.Checked = False
            Btn_WTOS_Rename.Checked = False
            Btn_WTOS_Reboot.Checked = False

        End If
    End Sub

    Private Sub Btn_LX_Change_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_LX_Change.CheckedChanged
        If Btn_LX_Change.Checked = True Then
            Btn_WTOS_Shutdown.Checked = False
            Btn_WTOS_Refresh.Checked = False
            Btn_WTOS_WOL.Checked = False
            Btn_WTOS_find.Checked = False
            Btn_WTOS_Rename.Checked = False
            Btn_WTOS_Reboot.Checked = False

        End If
    End Sub
    Private Sub Btn_LX_Execute_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_LX_Execute.CheckedChanged
        If Btn_LX_Execute.Checked = True Then
            Btn_WTOS_Shutdown.Checked = False
            Btn_WTOS_Refresh.Checked = False
            Btn_WTOS_WOL.Checked = False
            Btn_WTOS_find.Checked = False
            Btn_WTOS_Rename.Checked = False
            Btn_WTOS_Reboot.Checked = False

        End If
    End Sub
    Private Sub Btn_LX_WOL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_LX_WOL.CheckedChanged
        If Btn_LX_WOL.Checked = True Then
            Btn_WTOS_Shutdown.Checked = False
            Btn_WTOS_Refresh.Checked = False
            Btn_WTOS_WOL.Checked = False
            Btn_WTOS_find.Checked = False
            Btn_WTOS_Rename.Checked = False
            Btn_WTOS_Reboot.Checked = False

        End If
    End Sub


End Class
