' Edits how the program reaches the SYSMAN unit (TCP, UDP or P2P), stores those settings in the
' Settings table and searches the local network for the unit. Load fills the dataset and enables
' the group box that matches Module1.IP_Protocol_Mode. OK commits bound edits, rebuilds the
' address from the four octet boxes, saves and reloads the row, copies key fields into module
' globals and re-runs setup_Dialog1's OK handler. The Ping button first asks DNS for SYSMAN_NET.
' Only when that yields nothing does it scan the ARP table for dynamic entries that accept a TCP
' connection on the SYSMAN port, with pinging_in_progress set while the search runs.
Imports MySql.Data.MySqlClient
Partial Public Class SM_IP_config
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DialogResult is set first so the caller sees OK, even though the form closes at the end
    ''' whether or not anything was saved.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Try
            ' Only in P2P mode: when the user has unselected P2P or typed a MAC different from
            ' tibbo_mac_address, the row for the old MAC is removed from the remote table `p`. Any
            ' error here is swallowed, so saving continues even if the server cannot be reached.
            If IP_Protocol_Mode = "P2P" AndAlso (Not P2P_RB.Checked Or Tibbo_macTextBox.Text <> tibbo_mac_address) Then
                Dim p2pUID As String
                p2pUID = "server=" & My.Settings.CodiceServer & "; User ID=<db_user>; password=<db_password> ; database=codice; SslMode=none;"
                dbCon_p2p = New MySqlConnection(p2pUID)
                strQuery_p2p = ("DELETE FROM `p` WHERE `tmac` = @tmac")
                sqlCmd_p2p = New MySql.Data.MySqlClient.MySqlCommand(strQuery_p2p, dbCon_p2p)
                ' The MAC comes from Module1, not the text box, so the row removed is the one
                ' registered before this edit.
                sqlCmd_p2p.Parameters.AddWithValue("@tmac", Module1.tibbo_mac_address)
                dbCon_p2p.Open()
                ' The DELETE runs through ExecuteReader; the reader is closed at once since no
                ' rows are read.
                sqlDR_p2p = sqlCmd_p2p.ExecuteReader()
                sqlDR_p2p.Close()
                dbCon_p2p.Close()
            End If
        Catch ex As Exception
        End Try
        ' ValidateActive and EndEdit push pending control edits into the dataset; without them
        ' HasChanges below could miss the last field typed.
        ValidateActive(Me)
        Me.SettingsBindingSource.EndEdit()
        If Me.GarnoNorSettingsDataSet.HasChanges() Then
            ' changedsite is not declared here; it is set to 1 only when the dataset had changes.
            changedsite = 1
            Mac_TB.Focus()
            Try
                ' TCP uses the Actual_SM_Address_* boxes, and every other mode, UDP and P2P alike,
                ' uses the *_UDP boxes. Octets are joined with dots as typed, so 192, 168, 1 and
                ' 20 give 192.168.1.20.
                If Module1.IP_Protocol_Mode = "TCP" Then
                    Dim temp_full_SM_address As String = Actual_SM_Address_1.Text & "." & Actual_SM_Address_2.Text & "." & Actual_SM_Address_3.Text & "." & Actual_SM_Address_4.Text
                    Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address") = temp_full_SM_address
                Else
                    Dim temp_full_SM_address_UDP As String = Actual_SM_Address_1_UDP.Text & "." & Actual_SM_Address_2_UDP.Text & "." & Actual_SM_Address_3_UDP.Text & "." & Actual_SM_Address_4_UDP.Text
                    Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address") = temp_full_SM_address_UDP
                End If
            Catch ex As Exception
                ' If writing the row fails, the message is shown and the steps below still run
                ' with whatever the row holds.
                MsgBox("Invalid SYSMAN IP Address")
            End Try
            ' sysman_IP is overwritten with the address just built, so the polling address follows
            ' the actual address after each save.
            Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_IP") = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_actual_address")
            Me.SettingsTableAdapter.Update(Me.GarnoNorSettingsDataSet.Settings)
            ' Refilling after Update reloads the stored row, so the globals read next reflect what
            ' the database holds.
            Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)
            ' These module globals are what other code reads; the lan_wan column becomes use_ddns.
            sysman_ipPORT = CStr(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_port"))
            sysman_DDNS = CStr(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_dns"))
            use_ddns = CBool(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("lan_wan"))
            DDNS_provider = CStr(Me.GarnoNorSettingsDataSet.Settings.Rows(0)("DDNS_provider"))
            ' setup_Dialog1's OK handler runs only when something changed, on the row just stored.
            setup_Dialog1.RefillSettings()
            setup_Dialog1.OK_Button_Click(Me, e)
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Nothing is written here, so dataset edits not yet saved are dropped with the form.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Commits every table of GarnoNorSettingsDataSet through TableAdapterManager, unlike OK, which
    ''' updates Settings only.
    ''' </summary>
    Private Sub SettingsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ValidateActive(Me)
        Me.SettingsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.GarnoNorSettingsDataSet)
    End Sub


    Private Sub SM_IP_config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SysManTableAdapter.Fill(Me.GarnoNorSettingsDataSet.SysMan)
        Me.SysManTableAdapter.Fill(Me.GarnoNorSettingsDataSet.SysMan)
        Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)
        IP_addr_test.Text = ""
        ' Shows the first address DNS returns for this PC's host name; the Ping button pings this
        ' address before reading the ARP table.
        PC_IPTextBox.Text = System.Net.Dns.Resolve(System.Net.Dns.GetHostName).AddressList(0).ToString
        ' One radio button is checked and only its group box enabled; a mode other than TCP, UDP
        ' or P2P leaves the controls as they were.
        Select Case Module1.IP_Protocol_Mode
            Case "TCP"
                'Program is running in TCP mode.
                TCP_RB.Checked = True
                TCP_GB.Enabled = True
                UDP_RB.Checked = False
                UDP_GB.Enabled = False
                P2P_RB.Checked = False
                P2P_GB.Enabled = False
                ' With DDNS in use the unit is reached by name, so the manual octet boxes and
                ' Set_ip_btn are disabled and the DDNS name and provider enabled; without DDNS the
                ' reverse holds.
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
            Case "UDP"
                'Program is running in UDP Cell Modem mode.
                TCP_RB.Checked = False
                TCP_GB.Enabled = False
                UDP_RB.Checked = True
                UDP_GB.Enabled = True
                P2P_RB.Checked = False
                P2P_GB.Enabled = False
            Case "P2P"
                TCP_RB.Checked = False
                TCP_GB.Enabled = False
                UDP_RB.Checked = False
                UDP_GB.Enabled = False
                P2P_RB.Checked = True
                P2P_GB.Enabled = True
        End Select
        ' Writes any change the bindings made while the controls were set up, then reloads the
        ' Settings row.
        Me.SettingsBindingSource.EndEdit()
        Me.SettingsTableAdapter.Update(Me.GarnoNorSettingsDataSet.Settings)
        Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)
    End Sub
    Private Sub pinging(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ping_btn.Click
        Dim arpResults As String = String.Empty
        Dim list_of_gateways As System.Net.NetworkInformation.GatewayIPAddressInformationCollection
        Dim adapterob As System.Net.NetworkInformation.NetworkInterface()
        Dim ipport As Integer
        ' When online, no search is done: the configured polling address is shown and the routine
        ' ends.
        If online = True Then
            IP_addr_test.Text = SM_Polling_Adress_1.Text & "." & SM_Polling_Adress_2.Text & "." & SM_Polling_Adress_3.Text & "." & SM_Polling_Adress_4.Text
            Exit Sub
        End If
        IP_addr_test.Text = ""
        pinging_in_progress = True
        Application.DoEvents()
        ' DNS_Click replaces the "Checking DNS..." text with the resolved address on success. The
        ' text staying unchanged means the lookup failed, and only then does the ARP search run.
        DNS_Click(Me, Nothing)
        If IP_addr_test.Text <> "Checking DNS..." Then
            pinging_in_progress = False
            Application.DoEvents()
            Exit Sub
        End If

        Dim pingaddress As String

        Dim ipposition As UInteger
        Dim stringLen As UInteger

        IP_addr_test.Text = "Checking Address..."
        Application.DoEvents()
        pingaddress = PC_IPTextBox.Text
        ' Requires a non-empty address made only of letters, digits, dots, colons and hyphens
        ' before it is placed on the command line.
        If pingaddress = "" OrElse Not System.Text.RegularExpressions.Regex.IsMatch(pingaddress, "^[A-Za-z0-9.:\-]+$") Then
            IP_addr_test.Text = ""
            pinging_in_progress = False
            Application.DoEvents()
            MsgBox("No computer or IP address specified.")
            Exit Sub
        End If

        Dim pingResults As String = String.Empty
        Dim PingProcess = New Process
        Dim pingInfo = New ProcessStartInfo("cmd.exe")
        pingInfo.Verb = ("runas")
        pingInfo.RedirectStandardInput = False
        pingInfo.RedirectStandardOutput = True
        pingInfo.WindowStyle = ProcessWindowStyle.Hidden
        ' The ping and echo outputs go to a file, so only the arp -a listing reaches standard
        ' output, and that listing is what is parsed below.
        pingInfo.Arguments = "/c " & Chr(34) & "ping " & pingaddress & " -n 1 > C:\output.txt" & "&&echo " & pingaddress & " > C:\output.txt" & "&&arp -a "
        pingInfo.UseShellExecute = False
        pingInfo.CreateNoWindow = True
        PingProcess = Process.Start(pingInfo)
        pingResults = PingProcess.StandardOutput.ReadToEnd
        ' Empty output means no ARP listing came back, so the search is abandoned with advice to
        ' run elevated.
        If pingResults = "" Then
            IP_addr_test.Text = ""
            pinging_in_progress = False
            Application.DoEvents()
            MsgBox("The SYSMAN search function did not work. Restart KP-Control as an 'Administrator' and try the SYSMAN search again. Also check if you are connected to the network.")
            Exit Sub
        End If
        PingProcess.WaitForExit()
        adapterob = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        list_of_gateways = Nothing
        ' The SYSMAN port must be numeric; CInt throws otherwise.
        ipport = CInt(sysman_ipPORT)
        ipposition = 0
        arpResults = ""
        stringLen = Len(pingResults)
        ' Each pass takes the next ARP line marked dynamic, extracts its address and drops the
        ' consumed text, ending when no such line remains. Example: with "dynamic" at position
        ' 100, the address is read from positions 56 to 71, then the first 108 characters are cut
        ' away.
        Do
            ipposition = InStr(pingResults, "dynamic")
            If ipposition > 0 Then
                ' The fixed offsets assume the arp -a column layout: the address starts 44
                ' characters before the type word and is at most 16 wide.
                ipposition = ipposition - 44
                arpResults = RTrim(Mid$(pingResults, ipposition, 16)) ' Extract the IP portion of the ARP result
                ipposition = ipposition + 52
                stringLen = stringLen - ipposition
                pingResults = Strings.Right(pingResults, stringLen)
            Else
                Exit Do
            End If
            For Each adapter As System.Net.NetworkInformation.NetworkInterface In adapterob
                Dim ipversion4 As System.Net.IPAddress

                ' Get a list of gateways associated with the current adapter.
                list_of_gateways = adapter.GetIPProperties.GatewayAddresses
                For Each gateway As System.Net.NetworkInformation.GatewayIPAddressInformation In list_of_gateways
                    If gateway.Address.ToString = "0.0.0.0" Then
                        Continue For 'Skip to the next gateway.
                    End If

                    ipversion4 = gateway.Address
                    If arpResults = ipversion4.MapToIPv4.ToString Then
                        GoTo nextarp
                    End If
                Next
            Next
            Dim host As String = arpResults
            Dim tc As System.Net.Sockets.TcpClient = Nothing
            Try
                ' A successful TCP connect on the SYSMAN port identifies the unit. A
                ' SocketException means this host is not it, and the loop moves on to the next
                ' entry.
                tc = New System.Net.Sockets.TcpClient(host, ipport)
                IP_addr_test.Text = arpResults
                Dim dot1 As Integer = InStr(IP_addr_test.Text, ".")
                Dim dot2, dot3 As Integer
                Dim d1version, d2version, d3version, d4version As String
                d1version = Strings.Left(IP_addr_test.Text, dot1)
                Select Case Len(d1version)
                    Case 2
                        d1version = "00" & d1version
                    Case 3
                        d1version = "0" & d1version
                End Select
                d2version = Mid(IP_addr_test.Text, dot1 + 1)
                dot2 = InStr(d2version, ".")
                d2version = Strings.Left(d2version, dot2)
                Select Case Len(d2version)
                    Case 2
                        d2version = "00" & d2version
                    Case 3
                        d2version = "0" & d2version
                End Select
                ' dot2 is counted within the text after the first dot, so dot1 + dot2 + 1 is where
                ' the third octet starts in the full string.
                d3version = Mid(IP_addr_test.Text, dot1 + dot2 + 1)
                dot3 = InStr(d3version, ".")
                d3version = Strings.Left(d3version, dot3)
                Select Case Len(d3version)
                    Case 2
                        d3version = "00" & d3version
                    Case 3
                        d3version = "0" & d3version
                End Select
                d4version = Mid(IP_addr_test.Text, dot1 + dot2 + dot3 + 1)
                Select Case Len(d4version)
                    Case 1
                        d4version = "00" & d4version
                    Case 2
                        d4version = "0" & d4version
                End Select
                Dim KP_ip As String = d1version & d2version & d3version & d4version
                If tc IsNot Nothing Then
                    tc.Close()
                End If
                pinging_in_progress = False
                Application.DoEvents()
                Exit Sub
            Catch ex As System.Net.Sockets.SocketException
            Finally
                ' Finally closes the client both on the success exit and after a failed connect.
                If tc IsNot Nothing Then
                    tc.Close()
                End If
            End Try
nextarp:
        Loop
        pinging_in_progress = False ' Used to let other procedures know that searching for SYSMAN has ended

        ' Reached only when every dynamic ARP entry was a gateway or refused the connection.
        IP_addr_test.Text = "SYSMAN not found"
    End Sub

    ''' <summary>
    ''' Resolves the fixed host name SYSMAN_NET; the trailing dot marks it as fully qualified, so no
    ''' DNS suffix is appended. On failure a message lists likely DHCP causes and IP_addr_test keeps
    ''' its "Checking DNS..." text, which pinging reads as the signal to scan the ARP table.
    ''' </summary>
    Private Sub DNS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ipport As String
        ipport = sysman_ipPORT
        Dim IP_list() As System.Net.IPAddress
        ''''''''''''''''''''''''''''''''''''''''''''''''
        ' Obtain the IP address for Dynamic DNS address
        ''''''''''''''''''''''''''''''''''''''''''''''''
        IP_addr_test.Text = "Checking DNS..."
        Application.DoEvents()
        Try
            IP_list = System.Net.Dns.GetHostEntry("SYSMAN_NET.").AddressList
            IP_addr_test.Text = IP_list(0).ToString()
        Catch ex As System.Net.Sockets.SocketException
            MessageBox.Show(ex.Message & ". Host name is 'SYSMAN_NET'." & vbCrLf & "DHCP may not be enabled on your router." & vbCrLf & "OR" & vbCrLf & "The SYSMAN obtained its IP-address manually, without using DHCP." & vbCrLf & "Another reason may be because the router has released this IP-address/Host name." & vbCrLf & "You can reset the SYSMAN's IP-address with the 'IP' button on the SYSMAN.")
        Catch ex As Exception
            ' Any other error, such as an empty address list, is shown as is and likewise leaves
            ' the checking text in place.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Allows digits, Backspace and dots; any other key has its character overwritten so it is not
    ''' typed.
    ''' </summary>
    Private Sub IP_polling_address_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not (e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = ".") Then
            If e.KeyChar < Chr(Keys.D0) Or e.KeyChar > Chr(Keys.D9) Then
                e.KeyChar = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each polling octet box accepts only digits and Backspace; dots are rejected, since each
    ''' octet has its own box.
    ''' </summary>
    Private Sub SM_Polling_Adress_1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SM_Polling_Adress_1.KeyPress
        If (e.KeyChar <> ChrW(Keys.Back)) Then
            If e.KeyChar < Chr(Keys.D0) Or e.KeyChar > Chr(Keys.D9) Then
                e.KeyChar = ""
            End If
        End If
    End Sub

    Private Sub SM_Polling_Adress_2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SM_Polling_Adress_2.KeyPress
        If (e.KeyChar <> ChrW(Keys.Back)) Then
            If e.KeyChar < Chr(Keys.D0) Or e.KeyChar > Chr(Keys.D9) Then
                e.KeyChar = ""
            End If
        End If
    End Sub

    Private Sub SM_Polling_Adress_3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SM_Polling_Adress_3.KeyPress
        If (e.KeyChar <> ChrW(Keys.Back)) Then
            If e.KeyChar < Chr(Keys.D0) Or e.KeyChar > Chr(Keys.D9) Then
                e.KeyChar = ""
            End If
        End If
    End Sub

    Private Sub SM_Polling_Adress_4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SM_Polling_Adress_4.KeyPress
        If (e.KeyChar <> ChrW(Keys.Back)) Then
            If e.KeyChar < Chr(Keys.D0) Or e.KeyChar > Chr(Keys.D9) Then
                e.KeyChar = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks all four polling octets in order and stops at the first bad one, colouring it salmon
    ''' and returning focus to it. An octet is bad when above 255, or when below 100 and containing
    ''' an 8 or 9: 58 is rejected, while 108 and 255 pass.
    ''' </summary>
    Private Sub SM_Polling_Adress_1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SM_Polling_Adress_1.LostFocus
        If Val(SM_Polling_Adress_1.Text) > 255 Or InStr(SM_Polling_Adress_1.Text, "8") And (Val(SM_Polling_Adress_1.Text) < 100) Or InStr(SM_Polling_Adress_1.Text, "9") And (Val(SM_Polling_Adress_1.Text) < 100) Then
            SM_Polling_Adress_1.BackColor = Color.Salmon
            SM_Polling_Adress_1.Focus()
            Exit Sub
        ElseIf Val(SM_Polling_Adress_2.Text) > 255 Or InStr(SM_Polling_Adress_2.Text, "8") And (Val(SM_Polling_Adress_2.Text) < 100) Or InStr(SM_Polling_Adress_2.Text, "9") And (Val(SM_Polling_Adress_2.Text) < 100) Then
            SM_Polling_Adress_2.BackColor = Color.Salmon
            SM_Polling_Adress_2.Focus()
            Exit Sub
        ElseIf Val(SM_Polling_Adress_3.Text) > 255 Or InStr(SM_Polling_Adress_3.Text, "8") And (Val(SM_Polling_Adress_3.Text) < 100) Or InStr(SM_Polling_Adress_3.Text, "9") And (Val(SM_Polling_Adress_3.Text) < 100) Then
            SM_Polling_Adress_3.BackColor = Color.Salmon
            SM_Polling_Adress_3.Focus()
            Exit Sub
        ElseIf Val(SM_Polling_Adress_4.Text) > 255 Or InStr(SM_Polling_Adress_4.Text, "8") And (Val(SM_Polling_Adress_4.Text) < 100) Or InStr(SM_Polling_Adress_4.Text, "9") And (Val(SM_Polling_Adress_4.Text) < 100) Then
            SM_Polling_Adress_4.BackColor = Color.Salmon
            SM_Polling_Adress_4.Focus()
            Exit Sub
        End If
        ' Only the first octet is normalised here: empty becomes 000, and one or two digits are
        ' left-padded to three, so 7 becomes 007.
        If SM_Polling_Adress_1.Text = "" Then
            SM_Polling_Adress_1.Text = "000"
            SM_Polling_Adress_1.BackColor = DefaultBackColor
        Else
            SM_Polling_Adress_1.BackColor = DefaultBackColor
        End If
        Select Case Len(SM_Polling_Adress_1.Text)
            Case 1
                SM_Polling_Adress_1.Text = "00" & SM_Polling_Adress_1.Text
            Case 2
                SM_Polling_Adress_1.Text = "0" & SM_Polling_Adress_1.Text
        End Select
        Try
            ' The joined octets become sysman_IP in the dataset row, which reaches the database
            ' only on a later Update, such as the one in OK.
            Me.Validate()
            Dim full_SM_address As String = SM_Polling_Adress_1.Text & "." & SM_Polling_Adress_2.Text & "." & SM_Polling_Adress_3.Text & "." & SM_Polling_Adress_4.Text
            Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sysman_IP") = full_SM_address
        Catch ex As Exception
            MsgBox("Invalid SYSMAN IP Address")
        End Try
    End Sub

End Class
