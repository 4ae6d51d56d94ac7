' Edits and applies the SYS-MAN connection settings held in row 0 of the Settings table. Each mode
' has four octet boxes that accept only digits. On leaving focus the boxes are range-checked,
' zero-padded and joined into a fixed-width dotted sysman_actual_address. The Set buttons save and
' refill the row, then pass it to set_address, which slices that text by position and broadcasts
' it through udp_send. The Wi-Fi button works only while the shared online flag is True; it writes
' the row and streams a fixed-layout binary packet of address, band, security, name and password,
' and then, like set_address, clears online and turns the main status label salmon.
Partial Public Class SM_IP_config
    Inherits Form

    ''' <summary>
    ''' Refuses to apply while any TCP-side octet box is still salmon, the mark a failed range check
    ''' leaves on leaving focus. Otherwise it copies the edited address into sysman_IP so both
    ''' columns agree. It then commits the binding, writes the table and refills it, so set_address
    ''' reads the stored row.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Set_ip_btn.Click
        If Actual_SM_Address_1.BackColor = Color.Salmon Or Actual_SM_Address_2.BackColor = Color.Salmon Or Actual_SM_Address_3.BackColor = Color.Salmon Or Actual_SM_Address_4.BackColor = Color.Salmon Then

            MsgBox("Invalid SYSMAN IP Address")
            Exit Sub
        End If

        Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_IP") = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address")

        ValidateActive(Me)
        Me.SettingsBindingSource.EndEdit()
        Me.SettingsTableAdapter.Update(Me.GarnoNorSettingsDataSet.Settings)
        Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)

        set_address(Me.GarnoNorSettingsDataSet.Settings.Rows(0), Mac_TB.Text, e)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends SYS-MAN the address of a Settings row (sysman_actual_address) on the SYS-MAN port by UDP
    ''' broadcast: "A", the MAC text, "//" and the padded address, so the controller can be reached
    ''' whatever address it holds now. Then, as the controller is about to change address, the link
    ''' is marked offline, the status label turns salmon, the setup is saved (setup_Dialog1's OK) and
    ''' "Set SYSMAN IP" is logged. Set SYSMAN IP (TCP and UDP) and Setup's Update Address send it.
    ''' </summary>
    Public Shared Sub set_address(ByVal row As DataRow, ByVal mac As String, ByVal e As EventArgs)
        xip1 = Val(Microsoft.VisualBasic.Left(row("sysman_actual_address"), 3)).ToString
        xip2 = Val(Mid(row("sysman_actual_address"), 5, 3)).ToString
        xip3 = Val(Mid(row("sysman_actual_address"), 9, 3)).ToString
        xip4 = Val(Microsoft.VisualBasic.Right(row("sysman_actual_address"), 3)).ToString
        ' udp_send builds its endpoint from this shared port, so the port has to be set before the
        ' send below.
        sysman_ipPORT = row("sysman_port")
        udp_send(System.Text.Encoding.ASCII.GetBytes("A" + mac + "//" + row("sysman_actual_address")), System.Net.IPAddress.Broadcast)
        online = False
        Form1.StatusLabel2.BackColor = Color.FromArgb(255, 250, 128, 114)
        setup_Dialog1.OK_Button_Click(Form1, e)
        msg_flg2 = 0
        Form1.msglog("", "", "", "", "", "", "User", "Set SYSMAN IP")
    End Sub

    ''' <summary>
    ''' Sends a UDP datagram to an address (or the broadcast address) on the SYS-MAN port. In TCP
    ''' mode a short-lived UdpClient carries it. Otherwise the shared Form1.myClient is used and left
    ''' open; if it throws, a fresh UdpClient sends it. Sending to IPAddress.Broadcast needs
    ''' EnableBroadcast to be True on the socket.
    ''' </summary>
    Public Shared Sub udp_send(ByVal sendBuff() As Byte, ByVal address As System.Net.IPAddress)
        ' The port comes from the shared sysman_ipPORT, which callers such as set_address must
        ' load first.
        Dim ep As New System.Net.IPEndPoint(address, sysman_ipPORT)
        If IP_Protocol_Mode <> "TCP" Then
            Try
                Form1.myClient.EnableBroadcast = True
                Form1.myClient.Send(sendBuff, sendBuff.Length, ep)
                Exit Sub
            Catch ex As Exception
            End Try
        End If
        ' A new unbound UdpClient gets a local port from the system on its first send and is
        ' closed straight after this single datagram.
        Dim lisn As New System.Net.Sockets.UdpClient
        lisn.EnableBroadcast = True
        lisn.Send(sendBuff, sendBuff.Length, ep)
        lisn.Close()
    End Sub
    Private Sub SM_IP_config_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub
    Private Sub SM_IP_config_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick

    End Sub
    ''' <summary>
    ''' While offline, switching the style to Simple and back dismisses the list that is opening.
    ''' Focus then moves to the Wi-Fi button and a message explains why, so the band can't be
    ''' changed offline.
    ''' </summary>
    Private Sub Wifi_bandTextBox_DropDown(sender As Object, e As EventArgs) Handles Wifi_bandTextBox.DropDown
        If online = False Then
            Wifi_bandTextBox.DropDownStyle = ComboBoxStyle.Simple

            Wifi_bandTextBox.DropDownStyle = ComboBoxStyle.DropDown
            Set_wifi_config_btn.Focus()
            MsgBox("The System Manager must be On-Line to make this configuration change.")
        End If
    End Sub

    ''' <summary>
    ''' Same offline guard as the band list, applied to the security-mode list.
    ''' </summary>
    Private Sub Wifi_security_modeTextBox_dropdown(sender As Object, e As EventArgs) Handles Wifi_security_modeTextBox.DropDown
        If online = False Then
            Wifi_security_modeTextBox.DropDownStyle = ComboBoxStyle.Simple
            Wifi_security_modeTextBox.DropDownStyle = ComboBoxStyle.DropDown
            Set_wifi_config_btn.Focus()
            MsgBox("The System Manager must be On-Line to make this configuration change.")
        End If

    End Sub

    ''' <summary>
    ''' Moving focus away before the message keeps the password box from being edited while offline.
    ''' </summary>
    Private Sub Wifi_PWTextBox_GotFocus(sender As Object, e As EventArgs) Handles Wifi_PWTextBox.GotFocus
        If online = False Then
            Set_wifi_config_btn.Focus()
            MsgBox("The System Manager must be On-Line to make this configuration change.")
        End If

    End Sub


    ''' <summary>
    ''' Same offline guard for the network-name box.
    ''' </summary>
    Private Sub Wifi_nameTextBox_GotFocus(sender As Object, e As EventArgs) Handles Wifi_nameTextBox.GotFocus
        If online = False Then
            Set_wifi_config_btn.Focus()
            MsgBox("The System Manager must be On-Line to make this configuration change.")
        End If

    End Sub

    ''' <summary>
    ''' Offline, nothing is saved or sent. Online, the row is committed, written and refilled before
    ''' the packet is built. The address octets come from the refilled row, while the name and
    ''' password come straight from the text boxes.
    ''' </summary>
    Private Sub Set_wifi_config_btn_Click(sender As Object, e As EventArgs) Handles Set_wifi_config_btn.Click
        If online = False Then
            Set_wifi_config_btn.Focus()
            MsgBox("The System Manager must be On-Line to make this configuration change.")
            Exit Sub
        End If
        ' The form's result is set to OK before any sending, so it stays OK even when the send
        ' below fails.
        Me.DialogResult = DialogResult.OK
        ValidateActive(Me)
        Me.SettingsBindingSource.EndEdit()
        Me.SettingsTableAdapter.Update(Me.GarnoNorSettingsDataSet.Settings)
        Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)


        Try
            ' Same fixed-width parse as set_address, so the stored address must already be padded
            ' to three digits per octet.
            xip1 = Val(Microsoft.VisualBasic.Left(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address"), 3)).ToString
            xip2 = Val(Mid(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address"), 5, 3)).ToString
            xip3 = Val(Mid(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address"), 9, 3)).ToString
            xip4 = Val(Microsoft.VisualBasic.Right(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address"), 3)).ToString
            sysman_ipPORT = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_port")

            ' The header is six bytes: the fixed lead bytes 161 and 1, then the four octets. Each
            ' xip string converts implicitly to a Byte, e.g. "168" to 168.
            Dim sendBuff(5) As Byte
            sendBuff(0) = 161
            sendBuff(1) = 1
            sendBuff(2) = xip1
            sendBuff(3) = xip2
            sendBuff(4) = xip3
            sendBuff(5) = xip4

            Dim band(0) As Byte
            Dim sname_len(0) As Byte
            ' The length is sent as one byte. Len counts characters and ASCII GetBytes gives one
            ' byte per character, so the count matches the bytes sent. A name over 255 characters
            ' can't fit in a Byte, and the resulting exception lands in the Catch.
            sname_len(0) = Len(Wifi_nameTextBox.Text)
            Dim sname_array() As Byte = System.Text.Encoding.ASCII.GetBytes(Wifi_nameTextBox.Text)
            Dim ssecurity(0) As Byte
            Dim spw_len(0) As Byte
            spw_len(0) = Len(Wifi_PWTextBox.Text)
            Dim spw_array() As Byte = System.Text.Encoding.ASCII.GetBytes(Wifi_PWTextBox.Text)


            ' Band codes are Disabled 1, 2.4 Ghz 9 and 5 Ghz 8. Any other selection, including
            ' none, leaves the default 0.
            Select Case Wifi_bandTextBox.SelectedItem
                Case "Disabled"
                    band(0) = 1
                Case "2.4 Ghz"
                    band(0) = 9
                Case "5 Ghz"
                    band(0) = 8
            End Select

            ' TKIP and AES share a code within WPA (3) and within WPA2 (4), so this byte doesn't
            ' carry the cipher choice. No selection leaves 0, the same as Open.
            Select Case Wifi_security_modeTextBox.SelectedItem
                Case "Open"
                    ssecurity(0) = 0
                Case "WEP 64"
                    ssecurity(0) = 1
                Case "WEP 128"
                    ssecurity(0) = 2
                Case "WPA/TKIP"
                    ssecurity(0) = 3
                Case "WPA/AES"
                    ssecurity(0) = 3
                Case "WPA2/TKIP"
                    ssecurity(0) = 4
                Case "WPA2/AES"
                    ssecurity(0) = 4
            End Select

            Dim zero(0) As Byte
            ' The filler byte is 1, not 0, despite the array's name.
            zero(0) = 1
            ' Fields go out in this order: header, band, name length, security, password length,
            ' then the name and the password, each padded to a 30-byte slot. Each Send call
            ' carries one piece, so names and passwords of up to 30 characters give 70 bytes in
            ' all.
            Client.Send(sendBuff)
            Client.Send(band)
            Client.Send(sname_len)
            Client.Send(ssecurity)
            Client.Send(spw_len)
            Client.Send(sname_array)

            'Pad the rest to keep the packet data positions the same as the System Manager will expect

            Dim i As Byte
            ' Pads the name to 30 bytes. A 12-character name gets i = 12 to 29, which is 18 filler
            ' bytes and 30 bytes in total; a 30-character name gets none.
            For i = Val(sname_len(0)) To 29
                Client.Send(zero)
            Next
            Client.Send(spw_array)
            'Pad the rest to keep the packet data positions the same as the System Manager will expect
            For i = Val(spw_len(0)) To 29
                Client.Send(zero)
            Next

        Catch ex As Exception
            ' Any failure in parsing, encoding or sending ends up here, and the pieces after the
            ' failing one are not sent.
            MsgBox("The configuration was not sent. " & ex.Message)
        End Try
        ' This runs even when a send failed, after its message.
        online = False
        Form1.StatusLabel2.BackColor = Color.FromArgb(255, 250, 128, 114)
        ' Calls the setup dialog's OK handler with this form as sender, as set_address does with
        ' Form1.
        setup_Dialog1.OK_Button_Click(Me, e)
        Me.Close()

    End Sub


    ''' <summary>
    ''' Checking DDNS locks the TCP-side manual octet boxes and their Set button and opens the DDNS
    ''' host and provider fields. Unchecking reverses each of these, so only one way of addressing
    ''' is editable at a time.
    ''' </summary>
    Private Sub Use_DDNS_CB_CheckedChanged(sender As Object, e As EventArgs) Handles Use_DDNS_CB.CheckedChanged
        If Use_DDNS_CB.Checked = True Then
            Set_ip_btn.Enabled = False
            Actual_SM_Address_1.Enabled = False
            Actual_SM_Address_2.Enabled = False
            Actual_SM_Address_3.Enabled = False
            Actual_SM_Address_4.Enabled = False
            Sysman_DDNS_TB.Enabled = True
            DDNS_provider_CB.Enabled = True

        Else
            Set_ip_btn.Enabled = True
            Actual_SM_Address_1.Enabled = True
            Actual_SM_Address_2.Enabled = True
            Actual_SM_Address_3.Enabled = True
            Actual_SM_Address_4.Enabled = True
            Sysman_DDNS_TB.Enabled = False
            DDNS_provider_CB.Enabled = False

        End If
    End Sub


    ''' <summary>
    ''' Key presses on the OK button toggle the provider list: X or x hides it, and T or t shows it
    ''' and clears the shared sending_update_flg.
    ''' </summary>
    Private Sub OK_Button_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OK_Button.KeyPress
        If e.KeyChar = "X" Or e.KeyChar = "x" Then
            DDNS_provider_CB.Visible = False
        End If
        If e.KeyChar = "T" Or e.KeyChar = "t" Then
            DDNS_provider_CB.Visible = True
            sending_update_flg = False
        End If
    End Sub

    Private Sub TCP_RB_CheckedChanged(sender As Object, e As EventArgs) Handles TCP_RB.CheckedChanged
        ' Stores the mode in the row's ip_protocol column and enables only the TCP group box,
        ' leaving the UDP and P2P controls locked.
        Me.GarnoNorSettingsDataSet.Settings.Rows(0)("ip_protocol") = "TCP"
        TCP_GB.Enabled = True
        UDP_GB.Enabled = False
        P2P_GB.Enabled = False
    End Sub

    Private Sub UDP_RB_CheckedChanged(sender As Object, e As EventArgs) Handles UDP_RB.CheckedChanged
        ' Stores UDP and unlocks only the UDP group box.
        Me.GarnoNorSettingsDataSet.Settings.Rows(0)("ip_protocol") = "UDP"
        UDP_GB.Enabled = True
        TCP_GB.Enabled = False
        P2P_GB.Enabled = False
    End Sub

    Private Sub P2P_RB_CheckedChanged(sender As Object, e As EventArgs) Handles P2P_RB.CheckedChanged
        ' Stores P2P and unlocks only the P2P group box.
        Me.GarnoNorSettingsDataSet.Settings.Rows(0)("ip_protocol") = "P2P"
        P2P_GB.Enabled = True
        TCP_GB.Enabled = False
        UDP_GB.Enabled = False
    End Sub

    ''' <summary>
    ''' Same as the TCP Set handler but checks the UDP octet boxes. Their LostFocus handlers write
    ''' to the same sysman_actual_address column, so both paths share set_address.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Set_ip_btn_UDP.Click
        If Actual_SM_Address_1_UDP.BackColor = Color.Salmon Or Actual_SM_Address_2_UDP.BackColor = Color.Salmon Or Actual_SM_Address_3_UDP.BackColor = Color.Salmon Or Actual_SM_Address_4_UDP.BackColor = Color.Salmon Then

            MsgBox("Invalid SYSMAN IP Address")
            Exit Sub
        End If

        Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_IP") = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address")

        ValidateActive(Me)
        Me.SettingsBindingSource.EndEdit()
        Me.SettingsTableAdapter.Update(Me.GarnoNorSettingsDataSet.Settings)
        Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)

        set_address(Me.GarnoNorSettingsDataSet.Settings.Rows(0), Mac_TB.Text, e)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only digits and Backspace get through; setting KeyChar to ChrW(0) cancels any other typed
    ''' key, so Val in the LostFocus checks sees plain digits.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Actual_SM_Address_1_UDP.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks all four octets in turn, not just this one. The first value over 255 turns salmon,
    ''' takes focus and ends the handler, so the row keeps its old address until every box is in
    ''' range. Val of an empty box is 0, so an empty box passes.
    ''' </summary>
    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles Actual_SM_Address_1_UDP.LostFocus
        If Val(Actual_SM_Address_1_UDP.Text) > 255 Then
            Actual_SM_Address_1_UDP.BackColor = Color.Salmon
            Actual_SM_Address_1_UDP.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_2_UDP.Text) > 255 Then
            Actual_SM_Address_2_UDP.BackColor = Color.Salmon
            Actual_SM_Address_2_UDP.Focus()
            Exit Sub
        End If

        If Val(Actual_SM_Address_3_UDP.Text) > 255 Then
            Actual_SM_Address_3_UDP.BackColor = Color.Salmon
            Actual_SM_Address_3_UDP.Focus()
            Exit Sub
        End If

        If Val(Actual_SM_Address_4_UDP.Text) > 255 Then
            Actual_SM_Address_4_UDP.BackColor = Color.Salmon
            Actual_SM_Address_4_UDP.Focus()
            Exit Sub
        End If
        ' Only this box loses its salmon mark here; any other box clears its own mark only when
        ' its own LostFocus passes.
        Actual_SM_Address_1_UDP.BackColor = DefaultBackColor
        ' Empty text becomes "000", and shorter text is left-padded to three digits, e.g. "7" to
        ' "007" and "45" to "045". This keeps the fixed-width layout that set_address slices.
        If Actual_SM_Address_1_UDP.Text = "" Then
            Actual_SM_Address_1_UDP.Text = "000"
            Actual_SM_Address_1_UDP.BackColor = DefaultBackColor
        End If

        Select Case Len(Actual_SM_Address_1_UDP.Text)
            Case 1
                Actual_SM_Address_1_UDP.Text = "00" + Actual_SM_Address_1_UDP.Text
            Case 2
                Actual_SM_Address_1_UDP.Text = "0" + Actual_SM_Address_1_UDP.Text
        End Select


        Try
            Me.Validate()
            Dim strSM_ADDRESS = Actual_SM_Address_1_UDP.Text + "." + Actual_SM_Address_2_UDP.Text + "." + Actual_SM_Address_3_UDP.Text + "." + Actual_SM_Address_4_UDP.Text
            Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address") = strSM_ADDRESS
        Catch ex As Exception

            MsgBox("Invalid SYSMAN IP Address")
        End Try

    End Sub

    ''' <summary>
    ''' Same digit-only filter for the second octet box.
    ''' </summary>
    Private Sub TextBox2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Actual_SM_Address_2_UDP.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same range checks, padding and row update as the first box's LostFocus, applied to the
    ''' second box.
    ''' </summary>
    Private Sub TextBox2_LostFocus(sender As Object, e As EventArgs) Handles Actual_SM_Address_2_UDP.LostFocus
        If Val(Actual_SM_Address_1_UDP.Text) > 255 Then
            Actual_SM_Address_1_UDP.BackColor = Color.Salmon
            Actual_SM_Address_1_UDP.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_2_UDP.Text) > 255 Then
            Actual_SM_Address_2_UDP.BackColor = Color.Salmon
            Actual_SM_Address_2_UDP.Focus()
            Exit Sub
        End If

        If Val(Actual_SM_Address_3_UDP.Text) > 255 Then
            Actual_SM_Address_3_UDP.BackColor = Color.Salmon
            Actual_SM_Address_3_UDP.Focus()
            Exit Sub
        End If

        If Val(Actual_SM_Address_4_UDP.Text) > 255 Then
            Actual_SM_Address_4_UDP.BackColor = Color.Salmon
            Actual_SM_Address_4_UDP.Focus()
            Exit Sub
        End If
        Actual_SM_Address_2_UDP.BackColor = DefaultBackColor

        If Actual_SM_Address_2_UDP.Text = "" Then
            Actual_SM_Address_2_UDP.Text = "000"
            Actual_SM_Address_2_UDP.BackColor = DefaultBackColor
        End If

        Select Case Len(Actual_SM_Address_2_UDP.Text)
            Case 1
                Actual_SM_Address_2_UDP.Text = "00" + Actual_SM_Address_2_UDP.Text
            Case 2
                Actual_SM_Address_2_UDP.Text = "0" + Actual_SM_Address_2_UDP.Text
        End Select

        Try
            Me.Validate()
            Dim strSM_ADDRESS = Actual_SM_Address_1_UDP.Text + "." + Actual_SM_Address_2_UDP.Text + "." + Actual_SM_Address_3_UDP.Text + "." + Actual_SM_Address_4_UDP.Text
            Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address") = strSM_ADDRESS
        Catch ex As Exception
            MsgBox("Invalid SYSMAN IP Address")
        End Try
    End Sub
    ''' <summary>
    ''' Same digit-only filter for the third octet box.
    ''' </summary>
    Private Sub TextBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Actual_SM_Address_3_UDP.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same range checks, padding and row update, applied to the third box.
    ''' </summary>
    Private Sub TextBox3_LostFocus(sender As Object, e As EventArgs) Handles Actual_SM_Address_3_UDP.LostFocus
        If Val(Actual_SM_Address_1_UDP.Text) > 255 Then
            Actual_SM_Address_1_UDP.BackColor = Color.Salmon
            Actual_SM_Address_1_UDP.Focus()
            Exit Sub
        End If

        If Val(Actual_SM_Address_2_UDP.Text) > 255 Then
            Actual_SM_Address_2_UDP.BackColor = Color.Salmon
            Actual_SM_Address_2_UDP.Focus()
            Exit Sub
        End If

        If Val(Actual_SM_Address_3_UDP.Text) > 255 Then
            Actual_SM_Address_3_UDP.BackColor = Color.Salmon
            Actual_SM_Address_3_UDP.Focus()
            Exit Sub
        End If
        If Val(Actual_SM_Address_4_UDP.Text) > 255 Then
            Actual_SM_Address_4_UDP.BackColor = Color.Salmon
            Actual_SM_Address_4_UDP.Focus()
            Exit Sub
        End If
        Actual_SM_Address_3_UDP.BackColor = DefaultBackColor
        If Actual_SM_Address_3_UDP.Text = "" Then
            Actual_SM_Address_3_UDP.Text = "000"
            Actual_SM_Address_3_UDP.BackColor = DefaultBackColor
        End If

        Select Case Len(Actual_SM_Address_3_UDP.Text)
            Case 1
                Actual_SM_Address_3_UDP.Text = "00" + Actual_SM_Address_3_UDP.Text
            Case 2
                Actual_SM_Address_3_UDP.Text = "0" + Actual_SM_Address_3_UDP.Text
        End Select

        Try
            Me.Validate()
            Dim strSM_ADDRESS = Actual_SM_Address_1_UDP.Text + "." + Actual_SM_Address_2_UDP.Text + "." + Actual_SM_Address_3_UDP.Text + "." + Actual_SM_Address_4_UDP.Text
            Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address") = strSM_ADDRESS
        Catch ex As Exception
            MsgBox("Invalid SYSMAN IP Address")
        End Try
    End Sub
    ''' <summary>
    ''' Same digit-only filter for the fourth octet box.
    ''' </summary>
    Private Sub TextBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Actual_SM_Address_4_UDP.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

End Class
