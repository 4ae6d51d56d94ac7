Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Poll tick. Sends the pending command_byte to SYS-MAN, or, when it is &amp;HC0, a code for a
    ''' gate (&amp;HDC), the next queued change (&amp;HF4) or a plain poll. Download requests (&amp;HC2, &amp;HE9, &amp;HE7),
    ''' the ends of the download phases (&amp;HC6, &amp;HDA, &amp;HF0, &amp;HCA), the clock (&amp;HD6)
    ''' and single relay commands (&amp;HD8, &amp;HD9) go out once and put &amp;HC0 back; every other
    ''' command stays until the receive handler's answer changes it.
    ''' </summary>
    Public Sub comm_poll_TimerEventProcessor(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
        ' inprogress keeps a slow send (a TCP connect, a CTS wait) from overlapping the next tick.
        If inprogress Then Exit Sub
        inprogress = True
        Try
            If ip_polling_mode Then
                ' The TCP link is opened at start and again after commTimer has closed it, on the
                ' UI thread (tcp_connect); ip_connected is set while that is under way.
                If IP_Protocol_Mode = "TCP" And Client Is Nothing Then
                    If Not ip_connected Then
                        ip_connected = True
                        BeginInvoke(New MethodInvoker(AddressOf tcp_connect))
                    End If
                    Exit Try
                End If
            ElseIf Not comm.IsOpen Then
                Exit Try
            End If

            ' command_byte is 0 until the first answer sets it; 0 polls like &HC0.
            If command_byte = 0 Then command_byte = &HC0
            If online = False Then time_sent = 0
            ' A download left pending in the settings starts once the link is up; the clock is
            ' sent once after every connect.
            If online And Not downloading And command_byte = &HC0 Then
                If reset_codes Then
                    download_Click(Me, Nothing)
                ElseIf time_sent = 0 Then
                    command_byte = &HD6
                End If
            End If

            Select Case command_byte
                Case &HC2, &HE9, &HE7
                    ' The request goes out once. DL_mode makes the receive handler send it again
                    ' until the controller answers &HC3 (codes) or &HC7 (configuration). Only a new
                    ' request starts the download watchdog, not those resends.
                    If DL_mode = 0 Then
                        downloading_Timer.Enabled = False
                        downloading_Timer.Enabled = True
                    End If
                    If command_byte = &HC2 Then
                        DL_ALL = 0
                        reset_codes = False
                        DL_mode = 3
                        rowi_g = 0
                        recordpos_g = 0
                        num_of_records_g = KeypadDataSet.codes.Rows.Count
                    ElseIf command_byte = &HE9 Then
                        DL_mode = 1
                    Else
                        DL_mode = 2
                    End If
                    downloading = True
                    command_byte_holder = command_byte
                    sysman_send(command_byte, New Byte() {})
                    command_byte = &HC0
                Case &HD6
                    ' Month, day, year, hour (PM adds 128), minute, second and weekday, in the
                    ' order the controller's event frames carry them.
                    Dim t As Date = Now
                    Dim d(6) As Byte
                    d(0) = t.Month
                    d(1) = t.Day
                    d(2) = t.Year Mod 100
                    sm_time(d, 3, t)
                    d(5) = t.Second
                    d(6) = Weekday(t)
                    sysman_send(&HD6, d)
                    time_sent = 1
                    command_byte = &HC0
                    msg_flg2 = 0
                    msglog("", "", "", "", "", "", "GarnoNor", "Time Sent")
                Case &HD8, &HD9
                    sysman_send(command_byte, New Byte() {Val(r_board), Val(r_relay)})
                    command_byte = &HC0
                    r_cmd_pending = 0
                Case &HC6, &HDA, &HF0, &HCA
                    ' The end of a download phase goes out once: at dl_speed the next tick can come
                    ' before the answer, which would then be handled again for every copy sent. The
                    ' answer queues what follows; the download watchdog covers a lost one.
                    Dim c As Byte = command_byte
                    command_byte = &HC0
                    sysman_send(c, New Byte() {})
                Case &HCE
                    ' Board n's byte sits at frame byte 4 + n, where the &HCD answer carries its
                    ' state: boards 1 to 32, then the two SYS-MAN relays.
                    Dim d(35) As Byte
                    Array.Copy(relay_command_byte_array, 0, d, 1, 35)
                    sysman_send(&HCE, d)
                Case &HC0
                    ' While records are flowing, the controller's answers drive the download and
                    ' no plain poll is sent; nor while a change sent waits for its answer (&HF5),
                    ' so that each change goes once. Changes wait while a record is being edited
                    ' (poll_toggle_flg) and outside the delay-updates window.
                    If (downloading And DL_mode = 0) Or sending_update_flg Then Exit Try
                    If remoteCode And online And Not downloading Then
                        ' A code for a gate (Test Code, Codice): &HDC, the board, then the code's
                        ' 10 characters as rCode holds them, 'X' filled. The keypad answers it as a
                        ' code entered there, with an access event (&HEF).
                        Dim d(10) As Byte
                        d(0) = Val(Replace(rGate, "X", ""))
                        sm_text(d, 1, rCode, 10)
                        remoteCode = False
                        processingRemoteCode = True
                        sysman_send(&HDC, d)
                    ElseIf online And Not downloading And poll_toggle_flg And KeypadDataSet.changes.Rows.Count > 0 And (DU_enable = False Or DU_allowed) Then
                        Dim r As DataRow = KeypadDataSet.changes.Rows(0)
                        db_udating_flg = True
                        sending_update_flg = True
                        downloading_Timer.Enabled = False
                        downloading_Timer.Enabled = True
                        sysman_send(&HF4, code_record(r, Val(r("changecode").ToString), 0, r("name").ToString))
                    Else
                        sysman_send(&HC0, New Byte() {})
                    End If
                Case Else
                    sysman_send(command_byte, New Byte() {})
            End Select
        Catch ex As Exception
            If Not disable_error_msgs Then
                msg_flg2 = 0
            Else
                msg_flg2 = 1
            End If
            msglog("", "", "", "", "", "", "GarnoNor", "SYS-MAN Polling Error")
        Finally
            inprogress = False
        End Try
    End Sub

    ''' <summary>
    ''' Opens the TCP link to SYS-MAN. TCPControl hands its frames to the Form1 default instance,
    ''' which is this window only on the UI thread, so it is made here.
    ''' </summary>
    Private Sub tcp_connect()
        Client = New TCPControl("Client")
        If Client.Client Is Nothing Then
            Client = Nothing
            ip_connected = False
            Exit Sub
        End If
        msg_flg2 = 0
        msglog("", "", "", "", "TCP " + sysman_IP, "", "GarnoNor", "IP Mode Connected")
    End Sub

    ''' <summary>
    ''' Frames a command for SYS-MAN and sends it: &amp;HA0, length, command, payload, XOR checksum,
    ''' &amp;HA1. The length is the whole frame, one of 5, 49, 61 or 236, the payload zero-padded to
    ''' fit. The checksum is the XOR from &amp;HA0 to the last payload byte, moved up by 2 when it
    ''' is 160 or 161. The frame is kept in tx_resend_buffer for a &amp;HD1 resend.
    ''' </summary>
    Public Sub sysman_send(ByVal cmd As Byte, ByVal data() As Byte)
        Dim ln As Integer = 5
        If data.Length > 0 Then ln = 49
        If data.Length > 44 Then ln = 61
        If data.Length > 56 Then ln = 236
        Dim f(ln - 1) As Byte
        f(0) = &HA0
        f(1) = ln
        f(2) = cmd
        Array.Copy(data, 0, f, 3, data.Length)
        Dim cs As Byte = 0
        For i As Integer = 0 To ln - 3
            cs = cs Xor f(i)
        Next
        If cs = 160 Or cs = 161 Then cs = cs + 2
        f(ln - 2) = cs
        f(ln - 1) = &HA1
        Array.Copy(f, tx_resend_buffer, ln)
        resend_data_ln = ln
        sm_write(f)
    End Sub

    ''' <summary>
    ''' Puts bytes on the link: TCP through Client, UDP and P2P through myClient to sysman_IP on
    ''' sysman_ipPORT. On the serial line RTS is raised, and once CTS answers three &amp;HA0 sync
    ''' bytes and the bytes go out, as the &amp;HD1 resend does.
    ''' </summary>
    Public Sub sm_write(ByVal f() As Byte)
        If ip_polling_mode Then
            If IP_Protocol_Mode = "TCP" Then
                Client.Send(f)
            Else
                myClient.Send(f, f.Length, sysman_IP, sysman_ipPORT)
            End If
            Exit Sub
        End If
        Dim sync() As Byte = {&HA0, &HA0, &HA0}
        sysman_poll_timeout = False
        poll_timeout_Timer.Enabled = True
        comm.RtsEnable = True
        For n As UInt64 = 1 To sysman_comm_type_delay
            If comm.CtsHolding = True Then
                poll_timeout_Timer.Enabled = False
                comm.Write(sync, 0, 3)
                comm.Write(f, 0, f.Length)
                Exit For
            End If
        Next
        comm.RtsEnable = False
        poll_timeout_Timer.Enabled = False
    End Sub

    ''' <summary>
    ''' One code as SYS-MAN stores it (payload of &amp;HC4 and &amp;HF4, 53 bytes): change code
    ''' (0 delete, 1 add, 2 change), record number (2 bytes), expire month/day/year, time zone
    ''' number, status, unit (6), name (20), code (10, 'X' filled), start month/day/year, access
    ''' zone number, VIP, maxcnt (2 bytes), currentcnt (2 bytes). Unit, name and code sit at
    ''' frame bytes 12, 18 and 38, where the event frames carry them.
    ''' </summary>
    Private Function code_record(ByVal r As DataRow, ByVal chg As Byte, ByVal recno As Integer, ByVal name As String) As Byte()
        Dim d(52) As Byte
        Dim st() As String = {"Vacant", "Current", "Payment Due", "Locked Out", "Auto Expire", "Additional", "Valid", "Latch Code", "Usage"}
        d(0) = chg
        d(1) = recno \ 256
        d(2) = recno Mod 256
        sm_date(d, 3, r("expire"))
        ' The time zone number is its row position in timezones plus 1, as tz_dl numbers them;
        ' the access zone number is its ZoneNum. An unknown name sends 0.
        For i As Integer = 0 To TZ_DataSet.timezones.Rows.Count - 1
            If TZ_DataSet.timezones.Rows(i)("tzname").ToString = r("tz").ToString Then
                d(6) = i + 1
                Exit For
            End If
        Next
        If d(6) = 0 Then
            msg_flg2 = 0
            msglog("", "", "", r("unit").ToString, name, r("code").ToString, "GarnoNor", "Unknown TZ")
        End If
        Dim stn As Integer = Array.IndexOf(st, r("status").ToString)
        d(7) = If(stn < 0, 6, stn)
        sm_text(d, 8, r("unit").ToString, 6)
        sm_text(d, 14, name, 20)
        sm_text(d, 34, r("code").ToString.PadRight(10, "X"c), 10)
        sm_date(d, 44, r("start"))
        For Each z As DataRow In KP_BoardsDataSet.KPZones.Rows
            If z("ZoneName").ToString = r("AccessZone").ToString Then
                d(47) = Val(z("ZoneNum").ToString)
                Exit For
            End If
        Next
        If d(47) = 0 Then
            msg_flg2 = 0
            msglog("", "", "", r("unit").ToString, name, r("code").ToString, "GarnoNor", "Unknown AZ")
        End If
        d(48) = sm_bool(r("VIP"))
        d(49) = Val(r("maxcnt").ToString) \ 256
        d(50) = Val(r("maxcnt").ToString) Mod 256
        d(51) = Val(r("currentcnt").ToString) \ 256
        d(52) = Val(r("currentcnt").ToString) Mod 256
        Return d
    End Function

    Private Function sm_bool(ByVal o As Object) As Byte
        If TypeOf o Is Boolean AndAlso CBool(o) Then Return 1
        Return 0
    End Function

    Private Sub sm_text(ByVal d() As Byte, ByVal p As Integer, ByVal s As String, ByVal w As Integer)
        Array.Copy(System.Text.Encoding.ASCII.GetBytes(Strings.Left(s & Space(w), w)), 0, d, p, w)
    End Sub

    ''' <summary>
    ''' A "MM/dd/yy" text date as month, day, year; anything shorter leaves zeros.
    ''' </summary>
    Private Sub sm_date(ByVal d() As Byte, ByVal p As Integer, ByVal o As Object)
        Dim s As String = o.ToString
        If Len(s) < 8 Then Exit Sub
        d(p) = Val(Mid(s, 1, 2))
        d(p + 1) = Val(Mid(s, 4, 2))
        d(p + 2) = Val(Mid(s, 7, 2))
    End Sub

    ''' <summary>
    ''' A time as hour 1-12 (PM adds 128, the event frames' hour form) and minute. Text is read as
    ''' "hh:mm AM"; an empty or short text leaves 0, 0 (no time).
    ''' </summary>
    Private Sub sm_time(ByVal d() As Byte, ByVal p As Integer, ByVal o As Object)
        Dim h, m As Integer
        If TypeOf o Is Date Then
            h = CDate(o).Hour
            m = CDate(o).Minute
        ElseIf Len(o.ToString) >= 7 Then
            h = Val(Mid(o.ToString, 1, 2)) Mod 12
            m = Val(Mid(o.ToString, 4, 2))
            If Mid(o.ToString, 7, 1) <> "A" Then h = h + 12
        Else
            Exit Sub
        End If
        d(p) = If(h Mod 12 = 0, 12, h Mod 12) + If(h >= 12, 128, 0)
        d(p + 1) = m
    End Sub

    ''' <summary>
    ''' The last record of a phase has been answered: the end command goes out on the next poll.
    ''' </summary>
    Private Sub dl_end(ByVal cmd As Byte)
        command_byte = cmd
        comm_poll_Timer.Enabled = False
        comm_poll_Timer.Interval = dl_speed
        comm_poll_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Sends the next code (&amp;HC4). A code that is not 1 to 10 digits is logged and skipped;
    ''' after the last code &amp;HC6 ends the phase.
    ''' </summary>
    Public Sub dl_data()
        Try
            Do While rowi_g < num_of_records_g
                Dim r As DataRow = KeypadDataSet.codes.Rows(rowi_g)
                Dim code As String = r("code").ToString
                Dim name As String = r("name").ToString
                If sm_bool(r("custom_msg")) = 1 Then name = " Please See Manager "
                rowi_g = rowi_g + 1
                If code <> "" And Len(code) <= 10 And code.Trim("0123456789".ToCharArray) = "" Then
                    recordpos_g = recordpos_g + 1
                    sysman_send(&HC4, code_record(r, 1, recordpos_g, name))
                    Exit Sub
                End If
                msg_flg2 = 0
                msglog("", "", "", r("unit").ToString, name, code, "GarnoNor", "Bad Code, Skipped Record")
            Loop
            dl_end(&HC6)
        Catch ex As Exception
            msg_flg2 = 0
            msglog("", "", "", "", "", "", "GarnoNor", "Codes DL Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sends the next Boards row (&amp;HC8, 228 bytes): board, Active, Nested, Counts, AllowDue,
    ''' lotfulloutput, the 56 relay times sun1on to sat2off2 (2 bytes each), Name (20), then
    ''' EntryExit, PassBack, ShowNames, Arming, BoardType, RelayGroup, set_time_delay, KP_Type and
    ''' KP_COM_Source (10 each). After the last row &amp;HDA ends the phase.
    ''' </summary>
    Public Sub Boards_dl()
        Try
            If rowi_g >= num_of_records_g Then
                dl_end(&HDA)
                Exit Sub
            End If
            Dim r As DataRow = KP_BoardsDataSet.Boards.Rows(rowi_g)
            Dim d(227) As Byte
            Dim flags() As String = {"Active", "Nested", "Counts", "AllowDue", "lotfulloutput"}
            Dim txt() As String = {"EntryExit", "PassBack", "ShowNames", "Arming", "BoardType", "RelayGroup", "set_time_delay", "KP_Type", "KP_COM_Source"}
            d(0) = Val(r("Board").ToString)
            For i As Integer = 0 To 4
                d(1 + i) = sm_bool(r(flags(i)))
            Next
            ' Columns 6 to 61 are the relay times, in table order.
            For i As Integer = 0 To 55
                sm_time(d, 6 + 2 * i, r(6 + i))
            Next
            sm_text(d, 118, r("Name").ToString, 20)
            For i As Integer = 0 To 8
                sm_text(d, 138 + 10 * i, r(txt(i)).ToString, 10)
            Next
            sysman_send(&HC8, d)
            rowi_g = rowi_g + 1
        Catch ex As Exception
            msg_flg2 = 0
            msglog("", "", "", "", "", "", "GarnoNor", "Boards DL Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sends the next time zone (&amp;HDE, 33 bytes): its number (row position plus 1), the six
    ''' times tzsun1 to tzsat2 (2 bytes each) and tzname (20). After the last &amp;HF0 ends the
    ''' phase.
    ''' </summary>
    Public Sub tz_dl()
        Try
            If rowi_g >= num_of_records_g Then
                dl_end(&HF0)
                Exit Sub
            End If
            Dim r As DataRow = TZ_DataSet.timezones.Rows(rowi_g)
            Dim d(32) As Byte
            d(0) = rowi_g + 1
            For i As Integer = 0 To 5
                sm_time(d, 1 + 2 * i, r(2 + i))
            Next
            sm_text(d, 13, r("tzname").ToString, 20)
            sysman_send(&HDE, d)
            rowi_g = rowi_g + 1
        Catch ex As Exception
            msg_flg2 = 0
            msglog("", "", "", "", "", "", "GarnoNor", "TZ DL Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sends the next access zone (&amp;HF2, 45 bytes): ZoneNum, the keypads KP0 to KP32 as bits
    ''' (5 bytes, KP0 in bit 0 of the first), relay (0 None, 1 Primary, 2 Secondary, 3 Both),
    ''' timer_enable (1 on, 2 off), fl1 to fl8 as bits, f1time to f8time (2 bytes each) and
    ''' ZoneName (20), the same zone bits and codes as codes.RCS. After the last &amp;HCA ends the
    ''' configuration.
    ''' </summary>
    Public Sub Az_dl()
        Try
            If rowi_g >= num_of_records_g Then
                dl_end(&HCA)
                Exit Sub
            End If
            Dim r As DataRow = KP_BoardsDataSet.KPZones.Rows(rowi_g)
            Dim d(44) As Byte
            d(0) = Val(r("ZoneNum").ToString)
            For k As Integer = 0 To 32
                d(1 + k \ 8) = d(1 + k \ 8) Or (sm_bool(r(3 + k)) << (k Mod 8))
            Next
            d(6) = 1
            Select Case r("relay").ToString
                Case "None"
                    d(6) = 0
                Case "Secondary"
                    d(6) = 2
                Case "Both"
                    d(6) = 3
            End Select
            d(7) = 2 - sm_bool(r("timer_enable"))
            For k As Integer = 0 To 7
                d(8) = d(8) Or (sm_bool(r(38 + k)) << k)
                d(9 + 2 * k) = Val(r(54 + k).ToString) \ 256
                d(10 + 2 * k) = Val(r(54 + k).ToString) Mod 256
            Next
            sm_text(d, 25, r("ZoneName").ToString, 20)
            sysman_send(&HF2, d)
            rowi_g = rowi_g + 1
        Catch ex As Exception
            msg_flg2 = 0
            msglog("", "", "", "", "", "", "GarnoNor", "AZ DL Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sends the SysMan row (&amp;HB8, 133 bytes): master_PB_Control, Auto_PB_Resynk_Control,
    ''' Auto_pb_Resynk_Time (hour, minute), Timed_PB_Time (2 bytes), config_Bits, sm_r1_time and
    ''' sm_r2_time (2 bytes each), the 56 relay times sun1on to sat2off2 (2 bytes each) and
    ''' kp_baud_rate (10). It is one record: the &amp;HB9 that answers it closes the phase with
    ''' &amp;HCA, as after the access zones. A call outside a running SysMan phase (the anti-passback
    ''' setup's save, or an &amp;HB9 the controller sends of itself) starts one.
    ''' </summary>
    Public Sub sm_dl()
        Try
            If command_byte_holder <> &HB8 Then
                If Not downloading Then SysManTableAdapter.Fill(GarnoNorSettingsDataSet.SysMan)
                command_byte_holder = &HB8
                downloading = True
                downloading_Timer_ctr = 0
                rowi_g = 0
                recordpos_g = 0
                num_of_records_g = 1
                downloading_Timer.Enabled = False
                downloading_Timer.Enabled = True
            End If
            If rowi_g >= num_of_records_g Then
                command_byte_holder = &HC0
                dl_end(&HCA)
                Exit Sub
            End If
            Dim r As DataRow = GarnoNorSettingsDataSet.SysMan.Rows(0)
            Dim d(132) As Byte
            d(0) = sm_bool(r("master_PB_Control"))
            d(1) = sm_bool(r("Auto_PB_Resynk_Control"))
            sm_time(d, 2, r("Auto_pb_Resynk_Time"))
            d(4) = Val(r("Timed_PB_Time").ToString) \ 256
            d(5) = Val(r("Timed_PB_Time").ToString) Mod 256
            d(6) = Val(r("config_Bits").ToString)
            d(7) = Val(r("sm_r1_time").ToString) \ 256
            d(8) = Val(r("sm_r1_time").ToString) Mod 256
            d(9) = Val(r("sm_r2_time").ToString) \ 256
            d(10) = Val(r("sm_r2_time").ToString) Mod 256
            ' Columns 11 to 66 are the SYS-MAN relay times, in table order.
            For i As Integer = 0 To 55
                sm_time(d, 11 + 2 * i, r(11 + i))
            Next
            sm_text(d, 123, r("kp_baud_rate").ToString, 10)
            sysman_send(&HB8, d)
            rowi_g = rowi_g + 1
        Catch ex As Exception
            msg_flg2 = 0
            msglog("", "", "", "", "", "", "GarnoNor", "SM DL Error")
        End Try
    End Sub

    ''' <summary>
    ''' Starts a code download: &amp;HC2 is queued and goes out on the next poll. Called when
    ''' SYS-MAN asks for a download (&amp;HD3) and when the settings say one is required.
    ''' </summary>
    Public Sub download_Click(ByVal sender As Object, ByVal e As EventArgs)
        msg_flg2 = 0
        msglog("", "", "", "", "", "", "GarnoNor", "Download Started")
        downloading_Timer_ctr = 0
        downloading = True
        command_byte_holder = &HC2
        command_byte = &HC2
        comm_poll_Timer.Enabled = False
        comm_poll_Timer.Interval = dl_speed
        comm_poll_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' 50 s without a download step, or without the answer to a queued change. A stalled
    ''' download request is sent again up to 3 times ("Download Re-started"); then, or for any
    ''' other stalled download, the download is dropped and polling goes back to normal.
    ''' </summary>
    Public Sub downloading_TimerEventProcessor(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
        downloading_Timer.Enabled = False
        Try
            db_udating_flg = False
            sending_update_flg = False
            If Not downloading Then Exit Try
            msg_flg2 = 0
            If downloading_Timer_ctr < 3 And (command_byte_holder = &HC2 Or command_byte_holder = &HE9 Or command_byte_holder = &HE7) Then
                downloading_Timer_ctr = downloading_Timer_ctr + 1
                msglog("", "", "", "", "", "", "GarnoNor", "Download Re-started")
                dl_end(command_byte_holder)
                downloading_Timer.Enabled = True
            Else
                downloading_Timer_ctr = 0
                downloading = False
                DL_mode = 0
                command_byte = &HC0
                command_byte_holder = &HC0
                If comm.IsOpen Then comm.RtsEnable = False
                STAT_lab2 = "SYS-MAN TX-Comm Problem"
                msglog("", "", "", "", "", "", "GarnoNor", "SYS-MAN TX-Comm Problem")
                comm_poll_Timer.Enabled = False
                comm_poll_Timer.Interval = poll_speed
                comm_poll_Timer.Enabled = True
                commTimer.Enabled = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' P2P retry, every 3 s while off-line: sends a poll so the path to SYS-MAN opens again. The
    ''' receive handler stops the timer and clears ip_slap_ctr when SYS-MAN answers.
    ''' </summary>
    Public Sub ip_timerEventProcessor(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs)
        If ip_slap_ctr = 0 Then
            msg_flg2 = 0
            msglog("", "", "", "", IP_Protocol_Mode + " " + sysman_IP, "", "GarnoNor", "IP Mode Retry")
        End If
        If ip_slap_ctr < 255 Then ip_slap_ctr = ip_slap_ctr + 1
        comm_poll_TimerEventProcessor(Me, Nothing)
    End Sub

    ''' <summary>
    ''' The PC clock was changed: the clock goes to SYS-MAN again on the next plain poll.
    ''' </summary>
    Public Sub time_changed(ByVal sender As Object, ByVal e As EventArgs)
        msg_flg2 = 0
        msglog("", "", "", "", "", "", "GarnoNor", "Computer Time Changed")
        time_sent = 0
    End Sub

    ''' <summary>
    ''' UDP receive loop (UDP and P2P). A datagram that starts with &amp;HA0 is one frame; it is
    ''' put in rvc_data_aray from index 0, as TCPControl does, and handed to ip_comm_event_Handler.
    ''' </summary>
    Public Sub Receiver_thread()
        Dim ep As New System.Net.IPEndPoint(System.Net.IPAddress.Any, 0)
        Do
            Try
                Dim data() As Byte = myClient.Receive(ep)
                If data(0) = &HA0 Then
                    ReDim rvc_data_aray(256)
                    Array.Copy(data, rvc_data_aray, Math.Min(data.Length, 257))
                    Rcv_data_lenght = data(1)
                    RaiseEvent udp_message_received()
                End If
            Catch ex As ObjectDisposedException
                Exit Do
            Catch ex As Exception
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Starts the link to SYS-MAN. In IP mode polling starts (the poll opens the TCP link). On
    ''' serial each port is opened at baud and polled, the SysMan sysman_port first; the first
    ''' that answers within port_test_time is kept. With none, the search runs again after
    ''' port_retry_time (commTimer).
    ''' </summary>
    Public Sub Getcommport(ByVal sender As Object, ByVal e As EventArgs)
        If ip_polling_mode Then
            msg_flg2 = 0
            msglog("", "", "", "", IP_Protocol_Mode + " " + sysman_IP, "", "GarnoNor", "IP Mode Enabled")
            comm_poll_Timer.Interval = poll_speed
            comm_poll_Timer.Enabled = True
            If IP_Protocol_Mode = "P2P" Then ip_timer.Enabled = True
            Exit Sub
        End If
        Try
            Dim names As New List(Of String)(My.Computer.Ports.SerialPortNames)
            If names.Count <> commcount Then
                commcount = names.Count
                msg_flg2 = 0
                msglog("", "", "", "", "", "", "GarnoNor", "Comm Ports Changed")
            End If
            Dim sm_port As String = GarnoNorSettingsDataSet.SysMan.Rows(0)("sysman_port").ToString
            names.Remove(sm_port)
            If sm_port <> "" Then names.Insert(0, sm_port)
            comm_poll_Timer.Enabled = False
            For Each pname As String In names
                If comm.IsOpen Then comm.Close()
                Try
                    comm.PortName = pname
                    comm.BaudRate = baud
                    comm.Open()
                Catch ex As UnauthorizedAccessException
                    msg_flg2 = 0
                    msglog("", "", "", "", pname + " ", "", "GarnoNor", "Comm Port In Use")
                    Continue For
                Catch ex As Exception
                    Continue For
                End Try
                msg_flg2 = 0
                msglog("", "", "", "", pname + " ", "", "GarnoNor", "Testing Port")
                commtimeout = False
                commTimer.Enabled = False
                commTimer.Interval = port_test_time
                commTimer.Enabled = True
                comm_poll_TimerEventProcessor(Me, Nothing)
                ' comm_event_Handler sets online on the first good frame; commTimer sets
                ' commtimeout after port_test_time.
                Do Until online Or commtimeout
                    If Not InvokeRequired Then Application.DoEvents()
                    Threading.Thread.Sleep(10)
                Loop
                If online Then
                    port = pname
                    msg_flg2 = 0
                    msglog("", "", "", "", port + " ", "", "GarnoNor", "Port Detected")
                    commTimer.Enabled = False
                    commTimer.Interval = offline_time
                    commTimer.Enabled = True
                    Exit Sub
                End If
            Next
            If comm.IsOpen Then comm.Close()
        Catch ex As Exception
        End Try
        msg_flg2 = 0
        msglog("", "", "", "", "", "", "GarnoNor", "SYS-MAN Not Found")
        commTimer.Enabled = False
        commTimer.Interval = port_retry_time
        commTimer.Enabled = True
    End Sub

End Class
