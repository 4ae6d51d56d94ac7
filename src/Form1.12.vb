' Runs on the serial port's data-received event for comm. It reads one framed reply into
' rvc_data_aray, checks the frame's length marker, closing byte and XOR checksum, and then acts on
' the command byte at index 3. Event frames (&HEF) are parsed into time, unit, name, code, board
' and event type; these drive the message log, notifications, the on-site table and the board and
' site counters. Other command bytes move the staged downloads forward through dl_data, Boards_dl,
' tz_dl, Az_dl and sm_dl, acknowledge rows of the changes table, or report link trouble. The
' handler returns nothing and steers the form through shared fields: command_byte and
' command_byte_holder, the two resend counters, and the online, downloading and DL_mode flags.
' commTimer is switched off on entry and, on most exits, switched back on only while no download
' runs; comm_poll_Timer is restarted at dl_speed or poll_speed.
Imports System.IO.Ports
Imports System.Threading
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Security.Cryptography

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Frames are read in three steps: one byte to check the opening value, four more for the
    ''' length value, the command and two further bytes, and then the rest as sized by the length
    ''' value in index 2. Index 0 of rvc_data_aray is never filled, so frame byte n sits at index n
    ''' and the closing byte's index equals the length value.
    ''' </summary>
    Sub comm_event_Handler(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs)
        ' Running XOR of the frame bytes. As a local it starts at 0 on every call, so no earlier
        ' frame leaks into the sum.
        Dim HighBytecs_byte As Byte
        ' Pass counter for the busy-wait loops below. It counts loop passes, not elapsed time, so
        ' how long a wait really lasts depends on how fast the machine runs.
        Dim exitloop As UInt32
        Dim indx As Integer
        ' Set only when an exit is granted for a code that has no on-site row. It is read after
        ' the normal access log to add a second, tailgating log entry and an optional
        ' notification.
        Dim tailgated As Boolean

        ' commTimer stays off while this frame is handled. The exit paths re-enable it, most of
        ' them only when no download is running.
        commTimer.Enabled = False
        Try
            ' Reads the opening byte into index 1. A failed read is swallowed and leaves whatever
            ' index 1 already held, which the check below then judges as if it had just arrived.
            comm.Read(rvc_data_aray, 1, 1)
        Catch ex As Exception
        End Try

        Try
            ' Any opening byte other than 160 means the input is out of step. All pending input is
            ' dropped and the buffer is reset, so the next event starts on fresh bytes.
            If rvc_data_aray(1) <> 160 Then
                comm.DiscardInBuffer()
                ' ReDim without Preserve reallocates indices 0 to 256 filled with zeros. That is
                ' large enough for the longest frame, whose closing byte sits at index 236.
                ReDim rvc_data_aray(256)
                If Not downloading Then commTimer.Enabled = True
                Exit Sub
            End If

RE_RCv:
            ' Waits until indices 2 to 5 can be filled. After 75000 passes without four bytes
            ' buffered, the frame is abandoned through re_sync.
            Do Until comm.BytesToRead >= 4
                exitloop += 1
                If exitloop > 75000 Then
                    GoTo re_sync

                End If
            Loop

            ' Index 2 is the length value, which is also the index of the closing byte. Index 3 is
            ' the command. For the shortest frame, indices 4 and 5 already hold the checksum and
            ' the closing byte.
            comm.Read(rvc_data_aray, 2, 4)

            ' Shortest frame: the length is 5 and the closing 161 is already at index 5, so
            ' nothing more is read. Example layout: 160, 5, command, checksum, 161.
            If rvc_data_aray(5) = 161 And rvc_data_aray(2) = 5 Then
                Rcv_data_lenght = 5
                GoTo loop_backtop
            End If

            exitloop = 0
            ' Only the length values 49, 61 and 236 are accepted for longer frames. For each,
            ' length − 5 further bytes are read into index 6 onward, so the closing byte lands at
            ' the index named by the length. Example: length 49 reads 44 bytes into indices 6 to
            ' 49.
            Select Case rvc_data_aray(2)
                Case 49
RE_RCv_49:

                    ' The wait limit grows with frame size: 175000 passes here and 350000 for the
                    ' two longer lengths. Reaching the limit abandons the frame.
                    Do Until comm.BytesToRead >= 44
                        exitloop += 1
                        If exitloop > 175000 Then GoTo re_sync
                    Loop

                    comm.Read(rvc_data_aray, 6, 44)

                    ' The byte at the length index must be 161. Anything else means the bytes did
                    ' not line up with the announced length, and the frame is discarded.
                    If rvc_data_aray(49) = 161 Then
                        Rcv_data_lenght = 49
                        GoTo loop_backtop
                    Else
                        GoTo re_sync
                    End If

                Case 61
RE_RCv_61:

                    ' Same pattern for length 61: 56 bytes into indices 6 to 61. exitloop was
                    ' reset before the Select, so this wait counts from zero.
                    Do Until comm.BytesToRead >= 56
                        exitloop += 1
                        If exitloop > 350000 Then GoTo re_sync
                    Loop

                    comm.Read(rvc_data_aray, 6, 56)

                    If rvc_data_aray(61) = 161 Then
                        Rcv_data_lenght = 61
                        GoTo loop_backtop
                    Else
                        GoTo re_sync
                    End If

                Case 236
re_rcv_236:

                    ' The longest frame: 231 bytes fill indices 6 to 236, inside the 0 to 256
                    ' buffer.
                    Do Until comm.BytesToRead >= 231
                        exitloop += 1
                        If exitloop > 350000 Then GoTo re_sync
                    Loop

                    comm.Read(rvc_data_aray, 6, 231)

                    If rvc_data_aray(236) = 161 Then
                        Rcv_data_lenght = 236
                        GoTo loop_backtop
                    Else
                        GoTo re_sync
                    End If
                ' Any other length value cannot be framed and is treated as a format error.
                Case Else
                    GoTo re_sync
            End Select
re_sync:

            ' Shared exit for framing errors. The input is dropped, the buffer is cleared and the
            ' threshold is restored, then a format error is logged and commTimer is re-armed at
            ' check_timer. Unlike a checksum failure, this path does not change command_byte or
            ' count a retry.
            message_comming = 0
            comm.DiscardInBuffer()
            ReDim rvc_data_aray(256)
            ' With the threshold at 5, the next event fires once at least five bytes are waiting,
            ' which is the size of the shortest frame.
            comm.ReceivedBytesThreshold = 5
            If Not disable_error_msgs Then
                msg_flg2 = 0
                Beep()
            Else
                msg_flg2 = 1
            End If
            ' An entry with no date, unit, name or code: only the location and message text are
            ' filled.
            msglog("", "", "", "", "", "", "GarnoNor", "SYSMAN Format Error ")
            GoTo check_timer
loop_backtop:

            ' Reached only with Rcv_data_lenght set to 5, 49, 61 or 236 and the closing byte
            ' confirmed. message_comming is cleared on this path as on the error paths.
            message_comming = 0
            comm.ReceivedBytesThreshold = 5

            'determine check sum
            For indx = 1 To Rcv_data_lenght - 2
                ' XOR over indices 1 to length − 2: the opening 160, the length, the command and
                ' the data, but not the checksum at length − 1 or the closing byte. Worked example
                ' for 160, 5, &HC1: 160 Xor 5 = 165, and 165 Xor 193 = 100, so index 4 must hold
                ' 100.
                HighBytecs_byte = HighBytecs_byte Xor rvc_data_aray(indx)
            Next

            ' A sum of 160 or 161 is shifted to 162 or 163. A checksum byte therefore never equals
            ' the opening or closing value, and the comparison below expects the shifted value.
            If HighBytecs_byte = 160 Or HighBytecs_byte = 161 Then HighBytecs_byte = HighBytecs_byte + 2

            ' On a mismatch the frame is dropped. Below three failures in a row, a resend is
            ' requested by switching command_byte to &HD1.
            If rvc_data_aray(Rcv_data_lenght - 1) <> HighBytecs_byte Then
                ' After three failed checksums the link is reported faulty. Any download is
                ' stopped, the input dropped, and polling falls back to &HC0 at poll_speed with
                ' the link watched again. rx_resend_count is cleared only by good frames of known
                ' commands.
                If rx_resend_count = 3 Then
                    downloading_Timer.Enabled = False
                    downloading = False
                    STAT_lab2 = "SYS-MAN Comm Problem"
                    If Not disable_error_msgs Then
                        Beep()
                        msg_flg2 = 0
                    Else
                        msg_flg2 = 1
                    End If
                    msglog("", "", "", "", "", "", "GarnoNor", "SYS-MAN RX-Comm Problem")

                    ' The interval is changed while the timer is stopped, and then the timer is
                    ' started again at poll_speed.
                    comm_poll_Timer.Enabled = False
                    comm_poll_Timer.Interval = poll_speed
                    comm_poll_Timer.Enabled = True
                    ' rx_resend_count is not cleared here and stays at 3. Until a good frame of a
                    ' known command arrives, every further bad checksum comes straight back into
                    ' this branch.
                    command_byte = &HC0
                    comm.DiscardInBuffer()
                    ' Re-armed without the downloading test because downloading was just set to
                    ' False.
                    commTimer.Enabled = True
                    Exit Sub
                End If

                STAT_lab2 = "SYSMAN Bad Check-Sum"
                If Not disable_error_msgs Then
                    Beep()
                    msg_flg2 = 0
                Else
                    msg_flg2 = 1
                End If

                msglog("", "", "", "", "", "", "GarnoNor", "SYSMAN Bad Check-Sum")
                ' &HD1 stays in command_byte until a frame passes the checksum. The check further
                ' down then restores &HC0 and logs the recovery.
                command_byte = &HD1


                ' Counts consecutive bad frames: 0 → 1 → 2 → 3. The fourth bad frame in a row
                ' finds the count at 3 and takes the link-fault branch above.
                rx_resend_count = rx_resend_count + 1
                message_comming = 0
                comm.DiscardInBuffer()
                ReDim rvc_data_aray(256)
                comm.ReceivedBytesThreshold = 5

            Else


                ' monitor connected
                '****************

                Dim led_cnt As Integer
                Dim mymsg As String

                ' The first good frame after the link was marked off-line only restores the
                ' on-line state. The method exits right after, so this frame's own command is not
                ' acted on.
                If online = False Then
                    ' modem just came online
                    comm_poll_Timer.Enabled = False
                    comm_poll_Timer.Interval = dl_speed
                    comm_poll_Timer.Enabled = True
                    online = True
                    StatusLabel2.BackColor = DefaultBackColor

                    command_byte = &HC0
                    If Not downloading Then commTimer.Enabled = True
                    STAT_lab2 = "SYS-MAN On-Line"
                    msg_flg2 = 1
                    msglog("", "", "", "", "", "", "GarnoNor", "SYS-MAN On-Line")
                    ' The on-line notification goes out when either all events or on-line and
                    ' off-line changes are set to be sent.
                    If All_events_send Or online_offline_send Then
                        mymsg = " SYS-MAN On-Line "
                        send_notification(Now, "", mymsg)
                    End If
                    Exit Sub
                End If
                ' pollcount only counts upward here and stops at 8.
                If pollcount < 8 Then pollcount = pollcount + 1

                STAT_lab2 = "SYS-MAN On-Line"

                '*************************************************************
                '*            Code download Poll Section                     *
                'Sys-man shuts down during dl, when this code is used       *
                '*************************************************************

                If DL_mode > 0 Then

                    ' While a download is being started, DL_mode names the reply that is expected.
                    ' Any other reply re-issues the start command at once by calling
                    ' comm_poll_TimerEventProcessor directly, and the frame is otherwise ignored.
                    ' 199 is &HC7 and 195 is &HC3; the handlers for both set DL_mode to 0, which
                    ' ends these retries.
                    Select Case DL_mode
                        Case 1
                            If rvc_data_aray(3) <> 199 Then
                                command_byte_holder = &HE9
                                command_byte = &HE9
                                ' Called with Nothing as event arguments. The method exits without
                                ' re-arming commTimer on this path.
                                comm_poll_TimerEventProcessor(Me, Nothing)
                                Exit Sub

                            End If
                        Case 2
                            If rvc_data_aray(3) <> 199 Then
                                ' 231 is written in decimal here; it is the same value as &HE7.
                                command_byte_holder = 231
                                command_byte = 231
                                comm_poll_TimerEventProcessor(Me, Nothing)
                                Exit Sub

                            End If
                        Case 3

                            ' Mode 3 waits for &HC3, which starts the code send. The &HCB handler
                            ' with DL_ALL = 1 sets &HC2, the command repeated here.
                            If rvc_data_aray(3) <> 195 Then
                                command_byte_holder = &HC2
                                command_byte = &HC2
                                comm_poll_TimerEventProcessor(Me, Nothing)


                                Exit Sub

                            End If
                    End Select
                End If


                ' &HD1 is left behind by a checksum failure or an unknown command. Reaching this
                ' point means a frame has passed, so the resend request is replaced by &HC0 and
                ' the recovery is logged with msg_flg2 = 1.
                If command_byte = &HD1 Then
                    msg_flg2 = 1
                    STAT_lab2 = "SYS-MAN On-Line"
                    msglog("", "", "", "", "", "", "GarnoNor", "SYS-MAN On-Line")
                    command_byte = &HC0
                    command_byte_holder = &HC0
                End If

                ' Dispatch on the command byte at index 3. Throughout the handler, msg_flg2 is
                ' assigned just before each msglog call: 0 for normal entries and 1 when error
                ' messages are disabled or for routine on-line notes.
                Select Case rvc_data_aray(3)
                    ' &HC1 is a plain acknowledgement. It ends the &HEE state set after an event
                    ' frame, clears both resend counters and puts polling back on poll_speed.
                    Case &HC1
                        If command_byte = &HEE Then
                            command_byte = &HC0
                            command_byte_holder = &HC0
                        End If
                        rx_resend_count = 0
                        tx_resend_count = 0
                        comm_poll_Timer.Enabled = False
                        comm_poll_Timer.Interval = poll_speed
                        comm_poll_Timer.Enabled = True

                    ' &HEF is an event frame. Layout used below: 4 month, 5 day, 6 last two year
                    ' digits, 7 hour (values above 12 are PM and carry 128), 8 minutes, 9 seconds,
                    ' 10 board number, 11 event type, 12–17 unit, 18–37 name, 38–47 code.
                    Case &HEF
                        online = True
                        StatusLabel2.BackColor = DefaultBackColor
                        Dim unit, user_name, code, entryexit, kpdate, kptime, ampm, testcode, dow, kp_reason As String
                        Dim kpcsearch As String
                        Dim send_msg_chk_d As String
                        Dim msg As String
                        unit = ""
                        user_name = ""
                        code = ""
                        entryexit = ""
                        kp_reason = ""
                        ' Built as "yyyy-MM-dd" from the PC's current year with month and day from
                        ' the frame. Format with "00" pads single digits, so month 3 becomes "03".
                        kpdate = Format(Today(), "yyyy") & "-" & Format(rvc_data_aray(4), "00") & "-" & Format(rvc_data_aray(5), "00")
                        ' command_byte &HEE is held until the next &HC1 reply turns it back to
                        ' &HC0.
                        command_byte = &HEE
                        rx_resend_count = 0
                        ' Replaces the third and fourth characters of the year with byte 6.
                        ' Mid(kpdate, 1, 2) keeps the century digits from the PC clock and
                        ' Mid(kpdate, 5, 10) keeps "-MM-DD", so byte 6 = 9 gives a year ending in
                        ' "09".
                        kpdate = Mid(kpdate, 1, 2) & Format(rvc_data_aray(6), "00") & Mid(kpdate, 5, 10)

                        ' An hour above 12 is PM with 128 added: 130 becomes 2 PM, and the
                        ' subtraction writes back into the buffer. Values of 12 and below, 12
                        ' included, are shown as AM.
                        If rvc_data_aray(7) > 12 Then
                            ampm = " PM"
                            rvc_data_aray(7) = rvc_data_aray(7) - 128
                        Else
                            ampm = " AM"
                        End If

                        ' Example: bytes 7 to 9 = 130, 5, 9 give "2:05:09 PM". The hour is not
                        ' zero-padded, but minutes and seconds are.
                        kptime = CStr(rvc_data_aray(7)) & ":" & Format(rvc_data_aray(8), "00") & ":" & Format(rvc_data_aray(9), "00") & ampm
                        ' Weekday converts the kpdate string to a date and returns 1 to 7. The
                        ' number goes through a string before WeekdayName turns it into a day
                        ' name.
                        dow = CStr(Weekday(kpdate))
                        dow = WeekdayName(dow)


                        '*************parse unit number from data*****************
                        indx = 12
                        ' Six fixed-width characters, taken byte for byte with Chr. Padding is
                        ' kept and only trimmed when logged or put into messages.
                        Do Until indx > 17
                            unit = unit & Chr(rvc_data_aray(indx))
                            indx = indx + 1
                        Loop

                        '*************parse name from data*****************
                        indx = 18
                        ' Twenty fixed-width characters, handled the same way as the unit.
                        Do Until indx > 37
                            user_name = user_name & Chr(rvc_data_aray(indx))
                            indx = indx + 1
                        Loop

                        '*************parse code from data*****************
                        indx = 38
                        ' Ten positions. Every "X" is dropped wherever it sits, so "1234XXXXXX"
                        ' becomes "1234". Other characters are kept, and the code-table lookups
                        ' below apply LTrim to the result.
                        Do Until indx > 47
                            If Chr(rvc_data_aray(indx)) <> "X" Then code = code & Chr(rvc_data_aray(indx))
                            indx = indx + 1
                        Loop


                        '   **** Determine the location where event occured  *****
                        Dim board_rd As Integer
                        ' Default location text when no board row matches: "<board number> -Not
                        ' Defined". kp_reason then stays empty, so the entry and exit tracking
                        ' below does nothing.
                        entryexit = rvc_data_aray(10).ToString + " -Not Defined"
                        board_rd = 0
                        ' On a match board_rd is left on that row. The count updates below write
                        ' to that row's f1, f2, input1 and input2. With no match it ends at the
                        ' row count, and the board is taken as one with counts off.
                        Do Until board_rd > KP_BoardsDataSet.Boards.Count - 1

                            ' The board column is compared with the board byte as text: byte 10 =
                            ' 7 matches a row whose board value is "7".
                            If KP_BoardsDataSet.Boards.Rows(board_rd).Item("board") = rvc_data_aray(10).ToString Then
                                entryexit = rvc_data_aray(10).ToString + " -" + KP_BoardsDataSet.Boards.Rows(board_rd).Item("Name").ToString
                                ' The EntryExit text drives on-site tracking: exactly "Entry"
                                ' adds, anything starting with "Exit" subtracts, and any other
                                ' text only updates time and location.
                                kp_reason = CStr(KP_BoardsDataSet.Boards.Rows(board_rd).Item("EntryExit"))
                                GoTo break
                            End If
                            board_rd = board_rd + 1
                        Loop

break:
                        ' Dispatch on the event type at index 11. Listed numbers run from 0 to 41
                        ' with gaps, 128 to 255 are signal-strength reports, and everything else
                        ' is logged as Unknown Message.
                        Select Case rvc_data_aray(11)
                            ' Type 1, restart: the location is forced to a fixed label and unit,
                            ' name and code are blanked before logging.
                            Case 1
                                entryexit = "SYS-MAN"
                                testcode = "Re-Started"
                                unit = ""
                                user_name = ""
                                code = ""
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)

                            ' Type 2, access granted. Notifications use the unit, name and time as
                            ' received, and the tracking lookup uses the unmasked code.
                            Case 2
                                'access granted
                                testcode = "Access Granted"
                                '*************Play a file for the tenant tracking*****************
                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                ' codes.Select filters the in-memory codes table. A tracked code
                                ' plays a sound and, if enabled, sends a tenant-tracking message;
                                ' an untracked code notifies only when all events are sent.
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    ' Played in the background, so the handler carries on without
                                    ' waiting for the sound to finish.
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        send_msg_chk_d = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Access Granted " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                Else
                                    If All_events_send Then
                                        send_msg_chk_d = "Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Access Granted " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                End If

' Payment-due (4) and passback (28) grants arrive here too. With "show codes" off the code is
' replaced before logging, after the on-site match, the VIP lookup and the stored on-site code,
' which use each user's own code.
endfix:

                                '*************************************************************
                                '*************************************************************

                                On_site.OnSiteTableAdapter.Fill(On_site.KeypadDataSet.OnSite)


                                ' Matching uses the exact code string after X removal, without
                                ' trimming. Every branch inside the match jumps to update_count,
                                ' so at most one on-site row is changed per event.
                                For led_cnt = 0 To On_site.KeypadDataSet.OnSite.Count - 1

                                    If On_site.KeypadDataSet.OnSite.Rows(led_cnt).Item("code") = code Then
                                        ' Last use time and location are updated on a match even
                                        ' when the reason is neither entry nor exit.
                                        On_site.KeypadDataSet.OnSite.Rows(led_cnt).Item("lastusetime") = kptime
                                        On_site.KeypadDataSet.OnSite.Rows(led_cnt).Item("lastlocation") = entryexit
                                        If kp_reason = "Entry" Then
                                            ' Entry raises the stored count by one, for example 1
                                            ' → 2.
                                            On_site.KeypadDataSet.OnSite.Rows(led_cnt).Item("Count") = On_site.KeypadDataSet.OnSite.Rows(led_cnt).Item("Count") + 1
                                        ElseIf Strings.Left(kp_reason, 4) = "Exit" Then
                                            ' Exit lowers the count by one. Reaching exactly 0
                                            ' deletes the row, so a user with a count of 1 who
                                            ' exits leaves the on-site table.
                                            On_site.KeypadDataSet.OnSite.Rows(led_cnt).Item("Count") = On_site.KeypadDataSet.OnSite.Rows(led_cnt).Item("Count") - 1
                                            If On_site.KeypadDataSet.OnSite.Rows(led_cnt).Item("Count") = 0 Then
                                                On_site.KeypadDataSet.OnSite(led_cnt).Delete()
                                            End If
                                        Else
                                            ' Neither entry nor exit: the time and location edits
                                            ' stay in the in-memory row but are not saved to the
                                            ' database here.
                                            GoTo update_count
                                        End If
                                        ' EndEdit followed by the adapter's Update writes the
                                        ' change, a delete included, to the database.
                                        On_site.OnSiteBindingSource.EndEdit()
                                        On_site.OnSiteTableAdapter.Update(On_site.KeypadDataSet.OnSite)
                                        GoTo update_count
                                    End If
                                Next

                                ' No on-site row exists for this code. An entry creates one with
                                ' count 1 and the current time as both on-site time and last use
                                ' time.
                                If kp_reason = "Entry" Then
                                    Dim DTRow As keypadDataSet.OnSiteRow
                                    DTRow = On_site.KeypadDataSet.OnSite.NewRow
                                    ' paymentdue_flag is set by case 4 just before it jumps to
                                    ' endfix. Only this new-row branch reads it, and every path
                                    ' clears it at update_count.
                                    If paymentdue_flag Then
                                        paymentdue_flag = False
                                        DTRow.status = "Payment Due"
                                    Else
                                        DTRow.status = "Current"
                                    End If
                                    DTRow.lastlocation = entryexit
                                    DTRow.lastusetime = kptime
                                    DTRow.onsitetime = kptime

                                    DTRow.entrydate = kpdate
                                    DTRow.count = 1
                                    DTRow.UserName = user_name
                                    DTRow.Unit = unit
                                    DTRow.code = code
                                    ' VIP is copied from the codes table through the same
                                    ' LTrim(code) filter used for tracking.
                                    If KeypadDataSet.codes.Select("code = '" + LTrim(code) + "' and vip = 'true'").Length > 0 Then
                                        DTRow.VIP = True
                                    Else
                                        DTRow.VIP = False
                                    End If
                                    ' The row is added and saved at once, so this user's next
                                    ' event is matched by the loop above instead of creating a
                                    ' second row.
                                    On_site.KeypadDataSet.OnSite.Rows.Add(DTRow)
                                    On_site.OnSiteBindingSource.EndEdit()
                                    On_site.OnSiteTableAdapter.Update(On_site.KeypadDataSet.OnSite)
                                ElseIf Strings.Left(kp_reason, 4) = "Exit" Then

                                    ' An exit with no on-site row is flagged as tailgating and
                                    ' reported after the normal access log.
                                    tailgated = True

                                End If

update_count:
                                ' on_site_update is set on every path through this section,
                                ' whether or not a row was found or changed.
                                on_site_update = True
                                paymentdue_flag = False

                                ' Whether counting is on, the direction and the per-board
                                ' tallies are those of the board that raised the event. f1 counts
                                ' every grant. f2 and the site totals change only when
                                ' "accessadd" is set.
                                If board_rd < KP_BoardsDataSet.Boards.Count AndAlso KP_BoardsDataSet.Boards.Rows(board_rd).Item("counts") = True Then
                                    KP_BoardsDataSet.Boards.Rows(board_rd).Item("f1") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("f1") + 1
                                    If KP_BoardsDataSet.Boards.Rows(board_rd).Item("entryexit") = "Entry" Then
                                        If KP_BoardsDataSet.counts.Rows(0).Item("accessadd") = True Then
                                            KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") + 1
                                            KP_BoardsDataSet.counts.Rows(0).Item("total1") = KP_BoardsDataSet.counts.Rows(0).Item("total1") + 1
                                            KP_BoardsDataSet.counts.Rows(0).Item("et1") = KP_BoardsDataSet.counts.Rows(0).Item("et1") + 1
                                        End If
                                        ' ea counts every entry grant on a counting board, whether
                                        ' or not accessadd is set.
                                        KP_BoardsDataSet.counts.Rows(0).Item("ea") = KP_BoardsDataSet.counts.Rows(0).Item("ea") + 1
                                    ElseIf Strings.Left(KP_BoardsDataSet.Boards.Rows(board_rd).Item("entryexit"), 4) = "Exit" Then
                                        If KP_BoardsDataSet.counts.Rows(0).Item("accessadd") = True Then
                                            KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") + 1
                                            Dim nbr16 As Integer
                                            ' The site total never goes below zero. With total1 =
                                            ' 0, nbr16 = −1 and 0 is stored; with total1 = 3, 2 is
                                            ' stored.
                                            nbr16 = KP_BoardsDataSet.counts.Rows(0).Item("total1") - 1
                                            If nbr16 > 0 Then
                                                KP_BoardsDataSet.counts.Rows(0).Item("total1") = nbr16
                                            Else
                                                KP_BoardsDataSet.counts.Rows(0).Item("total1") = 0
                                            End If
                                            KP_BoardsDataSet.counts.Rows(0).Item("xt1") = KP_BoardsDataSet.counts.Rows(0).Item("xt1") + 1
                                        End If
                                        ' access and xa count every exit grant on a counting
                                        ' board, whether or not accessadd is set.
                                        KP_BoardsDataSet.counts.Rows(0).Item("access") = KP_BoardsDataSet.counts.Rows(0).Item("access") + 1
                                        KP_BoardsDataSet.counts.Rows(0).Item("xa") = KP_BoardsDataSet.counts.Rows(0).Item("xa") + 1
                                    End If
                                    ' sign_control runs after any counter change unless
                                    ' full_sign_stat is 2.
                                    If full_sign_stat <> 2 Then
                                        sign_control()
                                    End If
                                    ' Board and site tables are both saved after the counters
                                    ' change, pending edits closed first.
                                    BoardsBindingSource.EndEdit()
                                    CountsBindingSource.EndEdit()
                                    BoardsTableAdapter.Update(KP_BoardsDataSet.Boards)
                                    CountsTableAdapter.Update(KP_BoardsDataSet.counts)
                                End If

                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If

                                ' During a code test the outcome is captured in sim_kp_top,
                                ' sim_kp_bottom and code_testing_result, processingRemoteCode is
                                ' cleared, and the log text gets a "Testing: " prefix. Most other
                                ' event types repeat this block.
                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode


                                Else
                                    ' A remote request only prefixes the location. The tail of
                                    ' this case looks for that same prefix at position 1 before
                                    ' sending the answer back.
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If

                                msg_flg2 = 0

                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)

                                If beep_with_access Then
                                    ' The balloon text shows the event, name and unit, with
                                    ' location and time below, and asks for a 5000 ms display.
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)
                                End If

                                ' Tailgating gets its own log line after the access entry, with a
                                ' notification if all events or tailgate reports are enabled.
                                If tailgated Then

                                    msg_flg2 = 0
                                    msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, "Tailgated on Entry")

                                    If All_events_send Or tailgate_send Then
                                        mymsg = "Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Tailgated on Entry, Exit Time:" + kptime
                                        send_notification(Now, entryexit, mymsg)
                                    End If

                                End If


                            ' Type 3, vacant unit. Unit and name are blanked only after the
                            ' notifications, so the log shows code and location alone. The
                            ' show-codes mask is not applied in this branch.
                            Case 3

                                'vacant unit
                                testcode = "Vacant Unit"
                                '*************Play a file for the tenant tracking*****************
                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        msg = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Vacant Unit " + kptime
                                        send_notification(Now, entryexit, msg)
                                    End If
                                Else
                                    If All_events_send Then
                                        msg = "Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Vacant Unit " + kptime
                                        send_notification(Now, entryexit, msg)
                                    End If
                                End If
                                ' Blanking happens before the test capture, so sim_kp_top receives
                                ' an empty name for this event type.
                                unit = ""
                                user_name = ""
                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If
                                msg_flg2 = 0

                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)
                                End If

                            Case 4
                                '******************************
                                'Payment Due, Access Granted
                                '******************************

                                testcode = "Payment Due, Access"

                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        send_msg_chk_d = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Payment Due, Access " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                Else
                                    If All_events_send Then
                                        send_msg_chk_d = "Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Payment Due, Access " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                End If

                                paymentdue_flag = True
                                ' Continues at endfix inside type 2, so on-site tracking and
                                ' counters run as for a normal grant while testcode keeps the
                                ' payment-due text.
                                GoTo endfix

                            ' Types 5 to 8, 16, 27 and 31 share one pattern: tracking lookup and
                            ' notification with the raw code, then masking, test capture, log and
                            ' optional balloon. None of them touch the on-site table or the
                            ' counters.
                            Case 5
                                'locked out
                                testcode = "Locked Out"
                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        msg = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Locked Out " + kptime
                                        send_notification(Now, entryexit, msg)
                                    End If
                                Else
                                    If All_events_send Then
                                        msg = "Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Locked Out " + kptime
                                        send_notification(Now, entryexit, msg)
                                    End If
                                End If

                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If

                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)
                                End If

                            Case 6
                                'auto expired
                                testcode = "Auto Expired"
                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        msg = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Auto Expired " + kptime
                                        send_notification(Now, entryexit, msg)
                                    End If
                                Else
                                    If All_events_send Then
                                        msg = "Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Auto Expired " + kptime
                                        send_notification(Now, entryexit, msg)
                                    End If
                                End If
                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If

                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)
                                End If

                            ' Type 0 is logged with whatever unit, name and code the frame
                            ' carried. It has no tracking lookup and no notification.
                            Case 0
                                testcode = "Unknown Status"
                                msg_flg2 = 0
                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If

                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)
                                End If


                            Case 7
                                '*******************
                                ' Area Violation
                                '*****************

                                '*************Play a file for the tenant tracking*****************


                                testcode = "Area Violation"
                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        msg = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Area Violation " + kptime
                                        send_notification(Now, entryexit, msg)
                                    End If
                                Else
                                    If All_events_send Then
                                        msg = "Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Area Violation " + kptime
                                        send_notification(Now, entryexit, msg)
                                    End If
                                End If

                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If

                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)
                                End If


                            Case 8
                                'time violation
                                testcode = "Time Violation"
                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        msg = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Time Violation " + kptime
                                        send_notification(Now, entryexit, msg)
                                    End If
                                Else
                                    If All_events_send Then
                                        msg = "Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Time Violation " + kptime
                                        send_notification(Now, entryexit, msg)
                                    End If
                                End If
                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If


                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)
                                End If

                            ' Type 9, invalid code. Unit and name are blanked but the entered code
                            ' is kept. A code of exactly "00000000" is neither logged nor
                            ' notified.
                            Case 9
                                'invalid code
                                testcode = "Invalid Code"
                                unit = ""
                                user_name = ""


                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If

                                ' The comparison uses the code after X removal, so only eight
                                ' literal zeros with the remaining positions filled by X match.
                                If code <> "00000000" Then

                                    msg_flg2 = 0
                                    msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                    ' This balloon is shown regardless of beep_with_access. With
                                    ' that option on, the one further down is shown as well,
                                    ' including for the all-zero code.
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)

                                    '***************send an invalid code***********
                                    If All_events_send Then
                                        Dim my_b_o_msg As String
                                        my_b_o_msg = code + " Invalid Code " + kptime
                                        send_notification(Now, entryexit, my_b_o_msg)
                                    End If
                                End If

                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)
                                End If

                            ' Type 10, keypad reset: logged with blank user fields, and notified
                            ' under the on-line and off-line option or all events.
                            Case 10
                                'keypad reset
                                testcode = "Keypad Reset"
                                unit = ""
                                user_name = ""
                                code = ""


                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If online_offline_send Or All_events_send Then
                                    mymsg = " Keypad Reset " + kptime
                                    send_notification(Now, entryexit, mymsg)
                                End If


                            ' Type 11, keypad on-line: clears that board's status flag and then
                            ' recomputes the overall board flag.
                            Case 11
                                'keypad on-line
                                testcode = "Keypad On-Line"

                                unit = ""
                                user_name = ""
                                code = ""


                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)

                                '******clear board b status ****

                                Dim board_pntr As Byte
                                ' The board number is taken from the location text. Val stops at
                                ' the first non-digit, so "7 -Gate" gives 7 and "12 -Gate" gives
                                ' 12, and column "b7" or "b12" of the single status row is
                                ' cleared.
                                board_pntr = Val(Strings.Left(entryexit, 2))
                                log_DataSet.status.Rows(0)("b" + board_pntr.ToString) = False
                                Me.Validate()
                                StatusBindingSource.EndEdit()
                                StatusTableAdapter.Update(log_DataSet.status)

                                ' The overall flag is set again if at least one board row is
                                ' Active and any of b1 to b32 is still true. The b columns are
                                ' checked as a whole, not per board row.
                                For led_cnt = 0 To Me.KP_BoardsDataSet.Boards.Rows.Count - 1
                                    If KP_BoardsDataSet.Boards.Rows(led_cnt).Item("Active") = True Then
                                        For indx = 1 To 32
                                            If log_DataSet.status.Rows(0)("b" + indx.ToString) = True Then
                                                Board_status1 = True
                                                log_DataSet.status.Rows(0).Item("board_stat") = True
                                                GoTo stat_ok1
                                            End If
                                        Next
                                    End If
                                Next

                                ' No active board with a set b column was found, so both the
                                ' in-memory flag and the stored board_stat are cleared.
                                Board_status1 = False
                                log_DataSet.status.Rows(0).Item("board_stat") = False
stat_ok1:
                                Me.Validate()
                                StatusBindingSource.EndEdit()
                                StatusTableAdapter.Update(log_DataSet.status)


                                If online_offline_send Or All_events_send Then
                                    mymsg = " Keypad On-Line " + kptime
                                    send_notification(Now, entryexit, mymsg)
                                End If


                            ' Type 12, keypad off-line: the board's b column and the overall flag
                            ' are both set true directly, with no scan.
                            Case 12
                                'keypad off-line
                                testcode = "Keypad Off-Line"

                                unit = ""
                                user_name = ""
                                code = ""
                                Beep()
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)

                                '********set board b off-ine status*****

                                Dim board_pntr1 As Byte
                                ' Parsed the same way as for type 11, from the leading digits of
                                ' the location text.
                                board_pntr1 = Val(Strings.Left(entryexit, 2))
                                log_DataSet.status.Rows(0)("b" + board_pntr1.ToString) = True
                                Board_status1 = True
                                log_DataSet.status.Rows(0).Item("board_stat") = True
                                Me.Validate()
                                StatusBindingSource.EndEdit()
                                StatusTableAdapter.Update(log_DataSet.status)


                                '**********************************
                                If online_offline_send Or All_events_send Then
                                    mymsg = " Keypad Off-Line " + kptime

                                    send_notification(Now, entryexit, mymsg)
                                End If

                            ' Types 13 and 14 are logged, with a beep, only when error messages
                            ' are enabled. The jump lands at the shared tail, the same place the
                            ' other cases reach.
                            Case 13
                                'keypad comm problem

                                testcode = "Keypad command Error"
                                unit = ""
                                user_name = ""
                                code = ""

                                If Not disable_error_msgs Then
                                    Beep()
                                    msg_flg2 = 0
                                    msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                End If
                                GoTo commtimer_skip

                            Case 14
                                'keypad comm problem

                                testcode = "Keypad Chk-Sum Error"
                                unit = ""
                                user_name = ""
                                code = ""

                                If Not disable_error_msgs Then
                                    Beep()
                                    msg_flg2 = 0
                                    msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                End If
                                GoTo commtimer_skip

                            ' Type 15, latch code. Here masking and logging come before the
                            ' tracking lookup and notification.
                            Case 15
                                'latch code
                                testcode = "Latch Code"

                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If

                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)

                                End If
                                '*************Play a file for the tenant tracking*****************

                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        send_msg_chk_d = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Latch Code " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                Else
                                    If All_events_send Then
                                        send_msg_chk_d = Trim(user_name) + ", " + Trim(unit) + " Latch Code " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                End If

                            Case 16
                                'not active
                                testcode = "Not Active"

                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        send_msg_chk_d = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Not Active " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                Else
                                    If All_events_send Then
                                        send_msg_chk_d = Trim(user_name) + ", " + Trim(unit) + " Not Active " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                End If
                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If

                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)

                                End If

                            ' Tamper reset and tamper alarm notify with the event text alone,
                            ' under send_tamper or all events.
                            Case 20
                                'tamper reset
                                testcode = "Tamper Reset"
                                unit = ""
                                user_name = ""
                                code = ""

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If send_tamper Or All_events_send Then
                                    send_notification(Now, entryexit, testcode)
                                End If

                            Case 21
                                'tamper alarm
                                testcode = "Tamper Alarm"
                                unit = ""
                                user_name = ""
                                code = ""
                                Beep()
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)

                                If send_tamper Or All_events_send Then
                                    send_notification(Now, entryexit, testcode)
                                End If

                            ' Type 22, input 2 on the reporting board. Counting boards tally it as
                            ' traffic; other boards, including an unmatched board number, treat it
                            ' as the end of the input-2 alarm raised by type 23.
                            Case 22

                                If board_rd < KP_BoardsDataSet.Boards.Count AndAlso KP_BoardsDataSet.Boards.Rows(board_rd).Item("counts") = True Then
                                    KP_BoardsDataSet.Boards.Rows(board_rd).Item("input2") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("input2") + 1
                                    ' Unlike types 24 and 29, any direction other than exactly
                                    ' "Entry" is counted as an exit here, an empty direction
                                    ' included.
                                    If KP_BoardsDataSet.Boards.Rows(board_rd).Item("entryexit") = "Entry" Then
                                        If KP_BoardsDataSet.counts.Rows(0).Item("in2add") = True Then
                                            KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") + 1
                                            KP_BoardsDataSet.counts.Rows(0).Item("total1") = KP_BoardsDataSet.counts.Rows(0).Item("total1") + 1
                                            KP_BoardsDataSet.counts.Rows(0).Item("et1") = KP_BoardsDataSet.counts.Rows(0).Item("et1") + 1
                                        End If
                                        ' ei2 counts every input-2 entry on a counting board,
                                        ' whether or not in2add is set.
                                        KP_BoardsDataSet.counts.Rows(0).Item("ei2") = KP_BoardsDataSet.counts.Rows(0).Item("ei2") + 1
                                    Else

                                        If KP_BoardsDataSet.counts.Rows(0).Item("in2add") = True Then
                                            KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") + 1
                                            Dim nbr15 As Integer
                                            ' Same floor as for exit grants: total1 = 0 stays 0,
                                            ' and total1 = 5 becomes 4.
                                            nbr15 = KP_BoardsDataSet.counts.Rows(0).Item("total1") - 1
                                            If nbr15 > 0 Then
                                                KP_BoardsDataSet.counts.Rows(0).Item("total1") = nbr15
                                            Else
                                                KP_BoardsDataSet.counts.Rows(0).Item("total1") = 0
                                            End If
                                            KP_BoardsDataSet.counts.Rows(0).Item("xt1") = KP_BoardsDataSet.counts.Rows(0).Item("xt1") + 1
                                        End If
                                        KP_BoardsDataSet.counts.Rows(0).Item("input2") = KP_BoardsDataSet.counts.Rows(0).Item("input2") + 1
                                        KP_BoardsDataSet.counts.Rows(0).Item("xi2") = KP_BoardsDataSet.counts.Rows(0).Item("xi2") + 1
                                    End If
                                    If full_sign_stat <> 2 Then
                                        sign_control()
                                    End If
                                    BoardsBindingSource.EndEdit()
                                    CountsBindingSource.EndEdit()
                                    BoardsTableAdapter.Update(KP_BoardsDataSet.Boards)
                                    CountsTableAdapter.Update(KP_BoardsDataSet.counts)
                                Else

                                    ' The log text comes from input2_reset rather than a literal
                                    ' string.
                                    testcode = input2_reset
                                    unit = ""
                                    user_name = ""
                                    code = ""
                                    If send_alarm2 Or All_events_send Then
                                        ' alarm2_state is kept per board number. This method only
                                        ' writes 0 and 1, and the reset is logged and notified
                                        ' only when the state holds 2; with reporting on and any
                                        ' other state, nothing is logged.
                                        If alarm2_state(rvc_data_aray(10)) = 2 Then ' this reset was sent before

                                            msg_flg2 = 0

                                            msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                            send_notification(Now, entryexit, testcode)
                                        End If
                                        ' alarm2_time is cleared to nulldate only when reporting
                                        ' is on. Otherwise the time recorded at the alarm stays in
                                        ' place.
                                        alarm2_time(rvc_data_aray(10)) = nulldate
                                    Else
                                        msg_flg2 = 0

                                        msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                    End If
                                    ' Returning to 0 lets the next type-23 alarm record a fresh
                                    ' alarm time.
                                    alarm2_state(rvc_data_aray(10)) = 0 ' reset alarm
                                    If a2_board <> "None" Then
                                        Dim indx1 As Integer
                                        ' Only one a2_board value fills relay_command_byte_array:
                                        ' &HDE into slots 1 to 32 and &HE into slot 33. Any other
                                        ' value that is not "None" leaves the array unchanged but
                                        ' still sets command &HCE.
                                        Select Case a2_board
                                            Case "KNOX Box"
                                                For indx1 = 1 To 32
                                                    relay_command_byte_array(indx1) = &HDE
                                                Next

                                                relay_command_byte_array(33) = &HE
                                        End Select
                                        '******turn on pilot lamp*********
                                        command_byte_holder = &HCE
                                        command_byte = &HCE
                                    End If

                                End If

                            ' Type 23, input-2 alarm on a non-counting or unmatched board. It has
                            ' its own Try, so a failure shows a message box instead of reaching
                            ' the outer error log.
                            Case 23

                                Try
                                    ' board_rd equal to the row count means no board matched.
                                    ' OrElse stops before Rows(board_rd) would be read out of
                                    ' range.
                                    If board_rd = KP_BoardsDataSet.Boards.Count OrElse KP_BoardsDataSet.Boards.Rows(board_rd).Item("counts") = False Then
                                        testcode = input2_alarm
                                        unit = ""
                                        user_name = ""

                                        code = ""
                                        ' With send_alarm2 on, nothing is logged or beeped when
                                        ' the alarm arrives; only the state and time below are
                                        ' recorded.
                                        If send_alarm2 Then
                                        Else
                                            msg_flg2 = 0

                                            msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                            Beep()
                                        End If

                                        ' Only the change from 0 to 1 records the time, so
                                        ' repeated alarms keep the first alarm time until a reset.
                                        If alarm2_state(rvc_data_aray(10)) = 0 Then 'before this ,this was reset
                                            alarm2_state(rvc_data_aray(10)) = 1
                                            alarm2_time(rvc_data_aray(10)) = Now ' calculate time difference for out of service on reset

                                        End If

                                        If a2_board <> "None" Then
                                            Dim indx1 As Integer
                                            Select Case a2_board
                                                Case "KNOX Box"
                                                    For indx1 = 1 To 32
                                                        relay_command_byte_array(indx1) = &HD3
                                                    Next

                                                    relay_command_byte_array(33) = &H3
                                            End Select
                                            '******turn on pilot lamp*********
                                            command_byte_holder = &HCE
                                            command_byte = &HCE
                                        End If

                                    End If
                                Catch ex As Exception
                                    MsgBox(ex.ToString)
                                End Try

                            ' Type 24, input 1: counted on counting boards, and on other boards
                            ' treated as the end of the input-1 alarm. There is no relay step
                            ' here, unlike type 22.
                            Case 24

                                If board_rd < KP_BoardsDataSet.Boards.Count AndAlso KP_BoardsDataSet.Boards.Rows(board_rd).Item("counts") = True Then

                                    KP_BoardsDataSet.Boards.Rows(board_rd).Item("input1") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("input1") + 1

                                    ' The direction must be exactly "Entry" or start with "Exit".
                                    ' Any other text still raises the board's input1 tally but no
                                    ' site counters.
                                    If KP_BoardsDataSet.Boards.Rows(board_rd).Item("entryexit") = "Entry" Then
                                        If KP_BoardsDataSet.counts.Rows(0).Item("in1add") = True Then
                                            KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") + 1
                                            KP_BoardsDataSet.counts.Rows(0).Item("total1") = KP_BoardsDataSet.counts.Rows(0).Item("total1") + 1
                                            KP_BoardsDataSet.counts.Rows(0).Item("et1") = KP_BoardsDataSet.counts.Rows(0).Item("et1") + 1
                                        End If
                                        KP_BoardsDataSet.counts.Rows(0).Item("ei1") = KP_BoardsDataSet.counts.Rows(0).Item("ei1") + 1
                                    ElseIf Strings.Left(KP_BoardsDataSet.Boards.Rows(board_rd).Item("entryexit"), 4) = "Exit" Then
                                        If KP_BoardsDataSet.counts.Rows(0).Item("in1add") = True Then
                                            KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") + 1
                                            Dim nbr14 As Integer
                                            nbr14 = KP_BoardsDataSet.counts.Rows(0).Item("total1") - 1
                                            If nbr14 > 0 Then
                                                KP_BoardsDataSet.counts.Rows(0).Item("total1") = nbr14
                                            Else
                                                KP_BoardsDataSet.counts.Rows(0).Item("total1") = 0
                                            End If
                                            KP_BoardsDataSet.counts.Rows(0).Item("xt1") = KP_BoardsDataSet.counts.Rows(0).Item("xt1") + 1
                                        End If
                                        KP_BoardsDataSet.counts.Rows(0).Item("input1") = KP_BoardsDataSet.counts.Rows(0).Item("input1") + 1
                                        KP_BoardsDataSet.counts.Rows(0).Item("xi1") = KP_BoardsDataSet.counts.Rows(0).Item("xi1") + 1
                                    End If

                                    If full_sign_stat <> 2 Then
                                        sign_control()
                                    End If
                                    BoardsBindingSource.EndEdit()
                                    CountsBindingSource.EndEdit()
                                    BoardsTableAdapter.Update(KP_BoardsDataSet.Boards)
                                    CountsTableAdapter.Update(KP_BoardsDataSet.counts)
                                Else

                                    ' The log text comes from input1_reset.
                                    testcode = input1_reset
                                    unit = ""
                                    user_name = ""

                                    code = ""
                                    If send_alarm1 Or All_events_send Then
                                        ' Same rule as for input 2: the reset is logged and
                                        ' notified only from state 2 when reporting is on, and the
                                        ' state then returns to 0.
                                        If alarm1_state(rvc_data_aray(10)) = 2 Then ' this reset was sent before

                                            msg_flg2 = 0

                                            msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                            send_notification(Now, entryexit, testcode)
                                        End If
                                        alarm1_time(rvc_data_aray(10)) = nulldate
                                    Else
                                        msg_flg2 = 0

                                        msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                    End If
                                    alarm1_state(rvc_data_aray(10)) = 0 ' reset alarm


                                End If

                            ' Type 25, input-1 alarm on a non-counting or unmatched board. It
                            ' mirrors type 23 without the relay step and without its own Try.
                            Case 25
                                If board_rd = KP_BoardsDataSet.Boards.Count OrElse KP_BoardsDataSet.Boards.Rows(board_rd).Item("counts") = False Then
                                    testcode = input1_alarm
                                    unit = ""
                                    user_name = ""
                                    code = ""
                                    ' With send_alarm1 on, nothing is logged when the alarm
                                    ' arrives; only the state and time are recorded.
                                    If send_alarm1 Then
                                    Else

                                        msg_flg2 = 0
                                        msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                        Beep()
                                    End If

                                    If alarm1_state(rvc_data_aray(10)) = 0 Then 'before this ,this was reset
                                        alarm1_state(rvc_data_aray(10)) = 1
                                        alarm1_time(rvc_data_aray(10)) = Now
                                        ' calculate time difference for out of service on reset

                                    End If
                                End If

                            ' Type 26, not armed: tracking, masking, log and balloon, without the
                            ' test-capture step or the location prefix.
                            Case 26
                                'not armed
                                testcode = "Not Armed"

                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        send_msg_chk_d = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Not Armed " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If

                                Else
                                    If All_events_send Then
                                        send_msg_chk_d = Trim(user_name) + ", " + Trim(unit) + " Not Armed " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                End If
                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)
                                End If


                            ' Type 27, passback denied. Note that the untracked notification text
                            ' spells it "Passback" while the log spells it "PassBack".
                            Case 27
                                '**************passback denied
                                testcode = "PassBack, Denied"

                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        send_msg_chk_d = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " PassBack, Denied " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If

                                Else
                                    If All_events_send Then
                                        send_msg_chk_d = Trim(user_name) + ", " + Trim(unit) + " Passback, Denied " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                End If
                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If

                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)

                                End If

                            ' Type 28, passback access granted: notifications as for a grant, then
                            ' on-site tracking and counters through endfix.
                            Case 28
                                '******************************
                                'PassBack Access Granted
                                '******************************

                                testcode = "PassBack, Access"

                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        send_msg_chk_d = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " PassBack, Access " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                Else
                                    If All_events_send Then
                                        send_msg_chk_d = Trim(user_name) + ", " + Trim(unit) + " Passback, Access " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                End If
                                ' paymentdue_flag is not set on this path, so a new on-site row
                                ' gets the status "Current".
                                GoTo endfix


                            ' Type 29 counts input 1 exactly as type 24 does on counting boards,
                            ' and does nothing at all on other boards.
                            Case 29
                                If board_rd < KP_BoardsDataSet.Boards.Count AndAlso KP_BoardsDataSet.Boards.Rows(board_rd).Item("counts") = True Then

                                    KP_BoardsDataSet.Boards.Rows(board_rd).Item("input1") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("input1") + 1
                                    ' The direction test matches type 24: exactly "Entry", or text
                                    ' starting with "Exit".
                                    If KP_BoardsDataSet.Boards.Rows(board_rd).Item("entryexit") = "Entry" Then
                                        If KP_BoardsDataSet.counts.Rows(0).Item("in1add") = True Then
                                            KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") + 1
                                            KP_BoardsDataSet.counts.Rows(0).Item("total1") = KP_BoardsDataSet.counts.Rows(0).Item("total1") + 1
                                            KP_BoardsDataSet.counts.Rows(0).Item("et1") = KP_BoardsDataSet.counts.Rows(0).Item("et1") + 1
                                        End If
                                        KP_BoardsDataSet.counts.Rows(0).Item("ei1") = KP_BoardsDataSet.counts.Rows(0).Item("ei1") + 1
                                    ElseIf Strings.Left(KP_BoardsDataSet.Boards.Rows(board_rd).Item("entryexit"), 4) = "Exit" Then
                                        If KP_BoardsDataSet.counts.Rows(0).Item("in1add") = True Then
                                            KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") = KP_BoardsDataSet.Boards.Rows(board_rd).Item("f2") + 1
                                            Dim nbr13 As Integer
                                            nbr13 = KP_BoardsDataSet.counts.Rows(0).Item("total1") - 1
                                            If nbr13 > 0 Then
                                                KP_BoardsDataSet.counts.Rows(0).Item("total1") = nbr13
                                            Else
                                                KP_BoardsDataSet.counts.Rows(0).Item("total1") = 0
                                            End If
                                            KP_BoardsDataSet.counts.Rows(0).Item("xt1") = KP_BoardsDataSet.counts.Rows(0).Item("xt1") + 1
                                        End If
                                        KP_BoardsDataSet.counts.Rows(0).Item("input1") = KP_BoardsDataSet.counts.Rows(0).Item("input1") + 1
                                        KP_BoardsDataSet.counts.Rows(0).Item("xi1") = KP_BoardsDataSet.counts.Rows(0).Item("xi1") + 1
                                    End If
                                    If full_sign_stat <> 2 Then
                                        sign_control()
                                    End If
                                    BoardsBindingSource.EndEdit()
                                    CountsBindingSource.EndEdit()
                                    BoardsTableAdapter.Update(KP_BoardsDataSet.Boards)
                                    CountsTableAdapter.Update(KP_BoardsDataSet.counts)
                                End If

                            ' Type 30, automatic code re-sync: logged under the fixed device label
                            ' with blank user fields.
                            Case 30
                                entryexit = "SYS-MAN"
                                testcode = "Re-Sync Codes - Automatic"
                                unit = ""
                                user_name = ""
                                code = ""
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)

                            Case 31
                                testcode = "Payment Due, Denied"

                                kpcsearch = "code = '" + LTrim(code) + "' and track = 'true'"
                                If KeypadDataSet.codes.Select(kpcsearch).Length > 0 Then
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                    If send_tenant_tracking Or All_events_send Then
                                        send_msg_chk_d = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(user_name) + " Payment Due, Denied " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If

                                Else
                                    If All_events_send Then
                                        send_msg_chk_d = Trim(user_name) + ", " + Trim(unit) + " Payment Due, Denied " + kptime
                                        send_notification(Now, entryexit, send_msg_chk_d)
                                    End If
                                End If
                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If

                                If code_testing Then
                                    code_testing_result = True
                                    processingRemoteCode = False
                                    sim_kp_top = user_name
                                    sim_kp_bottom = testcode
                                    testcode = "Testing: " + testcode
                                Else
                                    If processingRemoteCode Then entryexit = "Codice " + entryexit
                                End If
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)
                                End If

                            ' Type 32, AC power fail. ac_status1 and the stored ac_stat are set
                            ' true and saved; type 33 clears both.
                            Case 32
                                'ac power fail

                                entryexit = "SYS-MAN"
                                testcode = "AC Power Fail; On Battery"
                                unit = ""
                                user_name = ""
                                code = ""

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                ' The flag is set after logging, and the status row is saved
                                ' straight away.
                                ac_status1 = True
                                log_DataSet.status.Rows(0).Item("ac_stat") = True
                                Me.Validate()
                                StatusBindingSource.EndEdit()
                                StatusTableAdapter.Update(log_DataSet.status)
                                If All_events_send Or online_offline_send Then
                                    mymsg = Trim(user_name) + ", " + Trim(unit) + " AC Fail, SysMan on Battery " + kptime
                                    send_notification(Now, entryexit, mymsg)

                                End If
                                Beep()

                            ' Type 33, AC power restored: the mirror of type 32.
                            Case 33
                                'ac power ok
                                entryexit = "SYS-MAN"
                                testcode = "AC POWER OK"
                                unit = ""
                                user_name = ""
                                code = ""

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                ac_status1 = False
                                log_DataSet.status.Rows(0).Item("ac_stat") = False
                                Me.Validate()
                                StatusBindingSource.EndEdit()
                                StatusTableAdapter.Update(log_DataSet.status)

                                If All_events_send Or online_offline_send Then
                                    Dim msg4 As String
                                    msg4 = Trim(user_name) + ", " + Trim(unit) + " AC OK " + kptime
                                    send_notification(Now, entryexit, msg4)
                                End If
                            ' Types 34 to 37 only log a fixed text under the device label with
                            ' blank user fields.
                            Case 34
                                'Airlink Data changed
                                entryexit = "SYS-MAN"
                                testcode = "AirLink Data Updated"
                                unit = ""
                                user_name = ""
                                code = ""

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)

                            Case 35
                                'Airlink Data change failed
                                entryexit = "SYS-MAN"
                                testcode = "AirLink Data Failed"

                                unit = ""
                                user_name = ""
                                code = ""

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)


                            Case 36
                                'cell reset
                                entryexit = "SYS-MAN"
                                testcode = "AirLink Reset"

                                unit = ""
                                user_name = ""
                                code = ""

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                            Case 37
                                'sys-man reset by user PCRESTRT on sys-man
                                entryexit = "SYS-MAN"
                                testcode = "SYSMAN Reset by User"

                                unit = ""
                                user_name = ""
                                code = ""

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)


                            ' Type 38, egress: masked code, log and optional balloon. It has no
                            ' tracking, notification, test capture or on-site change.
                            Case 38
                                '*******************
                                ' Egress
                                '*****************

                                testcode = "Egress"
                                If GarnoNorSettingsDataSet.Settings.Rows(0).Item("show codes") = False Then
                                    code = "* * * *"
                                End If


                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                If beep_with_access Then
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)

                                End If


                            ' Type 39, fourth invalid attempt. It beeps in every case, and for any
                            ' code other than "00000000" it logs and always shows a balloon.
                            Case 39
                                'invalid Code Attempt 4
                                testcode = "Invalid Attempt 4"

                                unit = ""
                                user_name = ""

                                ' The same all-zero test as type 9. A notification also goes out
                                ' when the invalid-attempt lockout option is set.
                                If code <> "00000000" Then

                                    msg_flg2 = 0
                                    msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                    NotifyIcon.ShowBalloonTip(5000, testcode + " : " + Trim(user_name) + ", " + Trim(unit), entryexit + " : " + kptime, ToolTipIcon.Info)

                                    If All_events_send Or invalid_code_atempts_lockout_send Then
                                        Dim ic_lo_msg As String
                                        ic_lo_msg = code + " Invalid Attempt 4 " + kptime
                                        send_notification(Now, entryexit, ic_lo_msg)
                                    End If
                                End If
                                Beep()

                            ' Type 40 acts only when bat_status1 is true, which type 41 sets. A
                            ' success while no failure is pending is ignored entirely.
                            Case 40
                                'batt test succeed
                                If bat_status1 = True Then

                                    entryexit = "SYS-MAN"
                                    testcode = "Battery Test Succeeded"
                                    unit = ""
                                    user_name = ""
                                    code = ""

                                    msg_flg2 = 0
                                    msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                    log_DataSet.status.Rows(0).Item("Bat_stat") = False
                                    Me.Validate()
                                    StatusBindingSource.EndEdit()
                                    StatusTableAdapter.Update(log_DataSet.status)
                                    bat_status1 = False

                                    '*******************
                                End If
                            ' Type 41, battery test failed: beeps, sets Bat_stat and bat_status1
                            ' to true, and saves the status row.
                            Case 41
                                'batt test fail
                                entryexit = "SYS-MAN"
                                testcode = "Battery Test Failed"
                                unit = ""
                                user_name = ""
                                code = ""

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                Beep()
                                log_DataSet.status.Rows(0).Item("Bat_stat") = True
                                Me.Validate()
                                StatusBindingSource.EndEdit()
                                StatusTableAdapter.Update(log_DataSet.status)
                                bat_status1 = True


                            ' Event types 128 to 255 report signal strength as the byte minus 128.
                            ' For example, 200 gives "72, Great<70-100>Bad", with the label
                            ' carried in user_name.
                            Case &H80 To &HFF
                                'Airlink Strength Test
                                testcode = CType(rvc_data_aray(11) - &H80, Byte).ToString + ", Great<70-100>Bad"
                                unit = ""
                                user_name = "AirLink Test"

                                code = ""
                                Beep()
                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)


                            ' Any unlisted event type is logged with a beep, keeping the board
                            ' location text.
                            Case Else
                                '************************
                                'Unknown Message
                                '****************************

                                testcode = "Unknown Message"

                                unit = ""
                                user_name = ""
                                code = ""

                                msg_flg2 = 0
                                msglog(kpdate, dow, kptime, Trim(unit), Trim(user_name), code, entryexit, testcode)
                                Beep()
                        End Select
                        '*********************************
commtimer_skip:
                        ' The event answered the code for a gate that the poll sent, if any; a
                        ' Codice request's answer goes back to Codice.
                        If processingRemoteCode And server_running And InStr(entryexit, "Codice ") = 1 Then codice_keypad_answer(Trim(unit), Trim(user_name), code, entryexit, testcode)
                        ' Cleared after every event frame, so one remote request is matched by at
                        ' most one event.
                        processingRemoteCode = False
                        ' After each event frame, polling continues at dl_speed.
                        comm_poll_Timer.Enabled = False
                        comm_poll_Timer.Interval = dl_speed
                        comm_poll_Timer.Enabled = True
                    '****************************************************************************
                    '*********************************************************************
                    Case &HC3
                        ' &HC3 starts the code send. RTS is raised and stays up until &HE6 or &HCB
                        ' lowers it.
                        comm.RtsEnable = True
                        downloading = True
                        DL_mode = 0
                        rx_resend_count = 0
                        tx_resend_count = 0
                        downloading_Timer.Enabled = False
                        ' Disabling and re-enabling downloading_Timer restarts its countdown. Each
                        ' download acknowledgement below does the same.
                        downloading_Timer.Enabled = True
                        STAT_lab2 = "Sending Codes"
                        msg_flg2 = 0
                        msglog("", "", "", "", "", "", "GarnoNor", "Sending Codes")
                        ' rowi_g equal to num_of_records_g means no records remain. In that case
                        ' &HC6 is set to close the code stage instead of sending data.
                        If rowi_g = num_of_records_g Then
                            ' The empty For loop is a busy-wait delay of sysman_comm_type_delay
                            ' passes. Its real length depends on CPU speed, and it blocks the
                            ' handler while it runs.
                            For myxc = 1 To sysman_comm_type_delay Step 1
                            Next

                            command_byte = &HC6
                            comm_poll_Timer.Enabled = False
                            comm_poll_Timer.Interval = dl_speed
                            comm_poll_Timer.Enabled = True
                            GoTo check_timer
                        End If
                        ' dl_data sends the next code record, and the following &HC5
                        ' acknowledgement comes back to this handler.
                        dl_data()
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub
                    ' &HC5 acknowledges one code record. It restarts the download timer and either
                    ' sends the next record or closes the stage.
                    Case &HC5
                        downloading = True
                        rx_resend_count = 0
                        tx_resend_count = 0
                        downloading_Timer.Enabled = False

                        downloading_Timer.Enabled = True
                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next

                        ' The same end test as &HC3: once all records are sent, &HC6 is set and
                        ' polling runs at dl_speed.
                        If rowi_g = num_of_records_g Then
                            command_byte = &HC6
                            comm_poll_Timer.Enabled = False
                            comm_poll_Timer.Interval = dl_speed
                            comm_poll_Timer.Enabled = True

                            If Not downloading Then commTimer.Enabled = True
                            Exit Sub
                        End If
                        ' While command_byte is &HC2, no record is sent; the poll timer is
                        ' switched on and the handler exits.
                        If command_byte = &HC2 Then
                            comm_poll_Timer.Enabled = True
                            Exit Sub

                        End If
                        dl_data()
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub

                    ' &HE6 means the code download is complete. RTS is lowered, the count is
                    ' logged, the download-required setting is cleared, and temporary time-zone
                    ' rows are queued as changes.
                    Case &HE6
                        comm.RtsEnable = False
                        STAT_lab2 = "SYS-MAN On-Line"

                        msg_flg2 = 0
                        ' rowi_g is logged as the number of codes downloaded.
                        msglog("", "", "", "", "", "", "GarnoNor", "Codes Downloaded " + CStr(rowi_g))
                        ' The setting is written back through its binding source and adapter so it
                        ' is stored in the database.
                        GarnoNorSettingsDataSet.Settings.Rows(0).Item("Download_required") = False
                        SettingsBindingSource.EndEdit()
                        SettingsTableAdapter.Update(GarnoNorSettingsDataSet.Settings)

                        '******************
                        'end tz changes

                        For indx = 0 To KeypadDataSet.TempTZ.Count - 1

                            'next if tempt record to changes
                            Dim changerow As DataRow

                            ' Each TempTZ row becomes a changes row with changecode "2", maxcnt
                            ' "999" and currentcnt "1". The other fields, including TZtemp as tz,
                            ' are copied.
                            changerow = KeypadDataSet.changes.NewRow
                            changerow("changecode") = "2"

                            changerow("unit") = KeypadDataSet.TempTZ.Rows(indx).Item("unit")
                            changerow("code") = KeypadDataSet.TempTZ.Rows(indx).Item("code")
                            changerow("name") = KeypadDataSet.TempTZ.Rows(indx).Item("name")
                            changerow.Item("status") = KeypadDataSet.TempTZ.Rows(indx).Item("status")
                            changerow.Item("tz") = KeypadDataSet.TempTZ.Rows(indx).Item("TZtemp")
                            changerow.Item("AccessZone") = KeypadDataSet.TempTZ.Rows(indx).Item("AccessZone")

                            changerow("expire") = KeypadDataSet.TempTZ.Rows(indx).Item("expire")

                            changerow("start") = KeypadDataSet.TempTZ.Rows(indx).Item("start")
                            changerow("maxcnt") = "999"
                            changerow.Item("VIP") = KeypadDataSet.TempTZ.Rows(indx).Item("vip")
                            changerow("currentcnt") = "1"
                            KeypadDataSet.changes.AddchangesRow(changerow)
                        Next
                        ChangesBindingSource.EndEdit()
                        ChangesTableAdapter.Update(KeypadDataSet.changes)
                        ' After saving, the changes table is reloaded so it holds the stored rows
                        ' in database order. The &HF5 handler relies on that order when it takes
                        ' row 0.
                        ChangesTableAdapter.Fill(KeypadDataSet.changes)

                        rx_resend_count = 0
                        tx_resend_count = 0
                        downloading_Timer.Enabled = False
                        downloading = False
                        comm_poll_Timer.Enabled = False
                        comm_poll_Timer.Interval = poll_speed
                        comm_poll_Timer.Enabled = True
                        ' &HD6 is set after the codes stage, as after a finished configuration and
                        ' after a time request.
                        command_byte = &HD6

                        '********************************************************************
                        '*               prepare sysytem for resync look up file            *
                        '*                                                                  *
                        '********************************************************************

                        Select Case mangment_interface_company

                            ' For the configured management interface name, the last-write time of
                            ' one marker file under interface_dir is set to now, but only if the
                            ' file already exists; it is never created. Unlisted names do nothing.
                            Case "SiteLink"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.xml")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.xml"), Now)

                                End If
                            Case "Storage Commander"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If
                            Case "Space Control"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If

                            Case "LifeOS"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If

                            Case "DOMICO"

                                ' This entry uses a marker file name without an extension.
                                If System.IO.File.Exists(MachinePath(interface_dir & "\DMUCI")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\DMUCI"), Now)

                                End If
                            Case "Self Storage Manager"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If
                            Case "Yardi Genesis2"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If
                            Case "Yardi Store"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If
                            Case "Yardi Breeze"

                                ' update.txt is shared by three entries. Most others use
                                ' update.dta.
                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.txt")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.txt"), Now)

                                End If
                            Case "WinSen"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.txt")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.txt"), Now)

                                End If
                            Case "Easy Storage Solutions"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.txt")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.txt"), Now)

                                End If

                            Case "StorEDGE"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If
                            Case "Stor Master"

                                ' This entry alone uses PTI.DAT as its marker.
                                If System.IO.File.Exists(MachinePath(interface_dir & "\PTI.DAT")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\PTI.DAT"), Now)

                                End If
                            Case "TRACKUM"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If


                            Case "SyraSoft"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If

                            Case "SyraSoft Cloud"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If

                            Case "RCS"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If


                            Case "WebSelfStorage"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If

                            Case "Slave Site"

                                ' This entry alone uses update.rcs.
                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.rcs")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.rcs"), Now)

                                End If

                            Case "Easy Storage QS"

                                ' QSLink.FIL is shared by three entries.
                                If System.IO.File.Exists(MachinePath(interface_dir & "\QSLink.FIL")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\QSLink.FIL"), Now)

                                End If

                            Case "Sitelink Desktop"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\QSLink.FIL")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\QSLink.FIL"), Now)

                                End If

                            Case "QuikStor Express"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\QSLink.FIL")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\QSLink.FIL"), Now)

                                End If

                            Case "QuikStor Cloud"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If
                            Case "SWAMP"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If
                            Case "Hummingbird"

                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If

                            Case "Storage360"
                                If System.IO.File.Exists(MachinePath(interface_dir & "\update.dta")) Then
                                    System.IO.File.SetLastWriteTime(MachinePath(interface_dir & "\update.dta"), Now)

                                End If


                        End Select

                        ' This path exits without passing check_timer, so commTimer stays off
                        ' after the codes stage ends.
                        Exit Sub
                    ' &HC7 starts the board configuration send. DL_mode is cleared, the poll timer
                    ' is stopped and the record counters are reset.
                    Case &HC7
                        comm.RtsEnable = True
                        downloading = True
                        DL_mode = 0
                        rx_resend_count = 0
                        tx_resend_count = 0
                        comm_poll_Timer.Enabled = False
                        downloading_Timer.Enabled = False
                        downloading_Timer.Enabled = True
                        recordpos_g = 0
                        ' One record per board row, so the stage ends after the last row is
                        ' acknowledged.
                        num_of_records_g = KP_BoardsDataSet.Boards.Rows.Count
                        rowi_g = 0
                        STAT_lab2 = "Sending Configuration"
                        msg_flg2 = 0
                        msglog("", "", "", "", "", "", "GarnoNor", "Sending Configuration")
                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next
                        ' Boards_dl sends the first record, and each &HC9 acknowledgement sends
                        ' the next.
                        Boards_dl()
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub

                    ' &HC9 acknowledges one configuration record.
                    Case &HC9
                        downloading = True

                        rx_resend_count = 0
                        tx_resend_count = 0

                        downloading_Timer.Enabled = False
                        downloading_Timer.Enabled = True
                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next

                        ' All board records have been sent: &HDA is set and polling resumes at
                        ' dl_speed.
                        If rowi_g = num_of_records_g Then
                            command_byte = &HDA
                            comm_poll_Timer.Enabled = False
                            comm_poll_Timer.Interval = dl_speed
                            comm_poll_Timer.Enabled = True
                            GoTo check_timer
                        End If

                        Boards_dl()
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub

                    ' &HDB starts the time-zone stage: counters are reset and the first record is
                    ' sent by tz_dl.
                    Case &HDB
                        downloading = True
                        rx_resend_count = 0
                        tx_resend_count = 0

                        comm_poll_Timer.Enabled = False
                        downloading_Timer.Enabled = False
                        downloading_Timer.Enabled = True
                        recordpos_g = 0
                        ' One record per time-zone row.
                        num_of_records_g = TZ_DataSet.timezones.Rows.Count
                        rowi_g = 0
                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next
                        tz_dl()
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub
                    Case &HDF
                        downloading = True
                        rx_resend_count = 0
                        tx_resend_count = 0
                        downloading_Timer.Enabled = False
                        downloading_Timer.Enabled = True
                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next

                        ' All time-zone records have been sent: &HF0 is set.
                        If rowi_g = num_of_records_g Then
                            command_byte = &HF0
                            comm_poll_Timer.Enabled = False
                            comm_poll_Timer.Interval = dl_speed
                            comm_poll_Timer.Enabled = True
                            GoTo check_timer
                        End If

                        tz_dl()
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub
                    ' &HF1 starts the access-zone stage, sized by the KPZones rows and sent
                    ' through Az_dl.
                    Case &HF1
                        downloading = True
                        rx_resend_count = 0
                        tx_resend_count = 0
                        comm_poll_Timer.Enabled = False
                        downloading_Timer.Enabled = False
                        downloading_Timer.Enabled = True
                        recordpos_g = 0
                        ' One record per KPZones row.
                        num_of_records_g = KP_BoardsDataSet.KPZones.Rows.Count
                        rowi_g = 0

                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next

                        Az_dl()
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub

                    Case &HF3
                        downloading = True

                        rx_resend_count = 0
                        tx_resend_count = 0

                        downloading_Timer.Enabled = False
                        downloading_Timer.Enabled = True
                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next

                        ' All zone records have been sent: &HCA is set.
                        If rowi_g = num_of_records_g Then
                            command_byte = &HCA
                            comm_poll_Timer.Enabled = False
                            comm_poll_Timer.Interval = dl_speed
                            comm_poll_Timer.Enabled = True
                            GoTo check_timer
                        End If

                        Az_dl()

                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub
                    ' &HB9 hands off to sm_dl. It does not touch the record counters, unlike the
                    ' other stage starts.
                    Case &HB9
                        'sm download

                        downloading = True 'disabe communication monitoring funtion
                        rx_resend_count = 0
                        tx_resend_count = 0
                        downloading_Timer.Enabled = False
                        downloading_Timer.Enabled = True
                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next


                        sm_dl()
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub

                    ' &HBD logs a manual code re-sync and sets &HC0.
                    Case &HBD
                        command_byte = &HC0
                        msg_flg2 = 0
                        msglog("", "", "", "", "", "", "GarnoNor", "Re-Sync Codes - Manual")
                        GoTo check_timer
                    ' &HCB closes the configuration download. Every board status flag is cleared,
                    ' and then either the code download starts or the link returns to normal
                    ' polling.
                    Case &HCB
                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next

                        ' b1 to b32 are cleared together with board_stat, so no board stays marked
                        ' off-line after a configuration.
                        For indx = 1 To 32
                            log_DataSet.status.Rows(0)("b" + indx.ToString) = False
                        Next
                        Board_status1 = False
                        log_DataSet.status.Rows(0).Item("board_stat") = False
                        Me.Validate()
                        StatusBindingSource.EndEdit()
                        StatusTableAdapter.Update(log_DataSet.status)

                        ' With DL_ALL = 1 the code download follows: Download_required is set and
                        ' &HC2 is issued. DL_mode 3 repeats that command until &HC3 arrives.
                        If DL_ALL = 1 Then
                            comm.RtsEnable = False

                            reset_codes = True
                            GarnoNorSettingsDataSet.Settings.Rows(0).Item("Download_required") = reset_codes
                            SettingsBindingSource.EndEdit()
                            SettingsTableAdapter.Update(GarnoNorSettingsDataSet.Settings)
                            command_byte = &HC2
                            command_byte_holder = &HC2
                            comm_poll_Timer.Enabled = True
                            GoTo check_timer
                        Else

                            ' Configuration only: download mode ends, the resend counters are
                            ' cleared and RTS is lowered.
                            rx_resend_count = 0
                            tx_resend_count = 0
                            downloading_Timer.Enabled = False
                            downloading = False
                            comm.RtsEnable = False
                            STAT_lab2 = "SYS-MAN On-Line"

                            msg_flg2 = 0
                            msglog("", "", "", "", "", "", "GarnoNor", "Configuration Downloaded")


                            comm_poll_Timer.Enabled = False
                            comm_poll_Timer.Interval = poll_speed
                            comm_poll_Timer.Enabled = True

                            commTimer.Enabled = True
                            ' &HD6 follows a finished configuration, as it follows a finished code
                            ' download.
                            command_byte = &HD6
                            GoTo check_timer

                        End If

                    ' &HF5 acknowledges one queued change. The first row of the changes table is
                    ' logged and removed, and the next one is sent soon after if any remain.
                    Case &HF5
                        rx_resend_count = 0
                        tx_resend_count = 0

                        msg_flg2 = 0
                        If Not disable_error_msgs Then
                            ' Row 0 is taken as the change being acknowledged, which depends on
                            ' the table's load order.
                            msglog("", "", "", CStr(KeypadDataSet.changes.Rows(0).Item("unit")), CStr(KeypadDataSet.changes.Rows(0).Item("name")), CStr(KeypadDataSet.changes.Rows(0).Item("code")), "SYS-MAN", "Update Acknowledged")
                        End If
                        '******************************************************************************
                        ' deleting first changes row which = the update acknowledged just received under
                        ' when there are corresponding multiple changes
                        '*************************************************************
                        If KeypadDataSet.changes.Rows.Count > 0 Then
                            ' Delete only marks the row. Once the adapter has saved the delete the
                            ' row leaves the table, so the count below sees only pending changes.
                            KeypadDataSet.changes.Rows(0).Delete()

                            ChangesBindingSource.EndEdit()
                            ChangesTableAdapter.Update(KeypadDataSet.changes)
                        End If
                        sending_update_flg = False

                        ' More changes are pending: the link is marked on-line and db_udating_flg
                        ' is set.
                        If KeypadDataSet.changes.Rows.Count > 0 Then

                            comm_poll_Timer.Enabled = False
                            online = True
                            StatusLabel2.BackColor = DefaultBackColor
                            ' db_udating_flg stays set until the queue is empty or deferred during
                            ' a download.
                            db_udating_flg = True

                            '*******set timer interval to 1**************
                            If Not downloading Then
                                comm_poll_Timer.Enabled = False
                                ' An interval of 1 ms makes the poll timer fire almost at once, so
                                ' the next change goes out without waiting a full poll.
                                comm_poll_Timer.Interval = 1
                                comm_poll_Timer.Enabled = True
                            Else 'when downloading in progress don't attempt the next update yet
                                ' During a download the queue is reloaded, updating is paused, and
                                ' polling waits at poll_speed.
                                ChangesTableAdapter.Fill(KeypadDataSet.changes)
                                db_udating_flg = False
                                comm_poll_Timer.Enabled = False
                                comm_poll_Timer.Interval = poll_speed
                                comm_poll_Timer.Enabled = True

                            End If
                            Exit Sub

                        Else
                            ' Queue empty: the table is reloaded, updating ends, and polling
                            ' returns to poll_speed with &HC0.
                            ChangesTableAdapter.Fill(KeypadDataSet.changes)
                            downloading_Timer.Enabled = False
                            db_udating_flg = False
                            comm_poll_Timer.Enabled = False
                            comm_poll_Timer.Interval = poll_speed
                            comm_poll_Timer.Enabled = True
                            command_byte = &HC0
                            downloading_Timer.Enabled = False
                            command_byte = &HC0
                            STAT_lab2 = "SYS-MAN On-Line"


                            msg_flg2 = 1

                            msglog("", "", "", "", "", "", "GarnoNor", "SYS-MAN On-Line")
                            If Not downloading Then commTimer.Enabled = True
                        End If
                        comm_poll_Timer.Enabled = True
                        Exit Sub


                    ' &HCD reports relay status: bytes 6 to 39 are copied to relay_stat_byte_array
                    ' 1 to 34.
                    Case &HCD
                        rx_resend_count = 0
                        tx_resend_count = 0
                        Dim my_xc As Integer

                        'get relays status******
                        For my_xc = 6 To 39
                            ' The target index is the byte position minus 5, so byte 6 goes to
                            ' slot 1 and byte 39 to slot 34.
                            relay_stat_byte_array(my_xc - 5) = rvc_data_aray(my_xc)
                        Next

                    ' &HCF is an acknowledgement: both resend counters are cleared and &HC0 is
                    ' restored.
                    Case &HCF


                        rx_resend_count = 0
                        tx_resend_count = 0
                        command_byte = &HC0


                    ' &HD1 from the device asks for the last packet again. After three resends the
                    ' attempt is abandoned and the link goes back to normal polling.
                    Case &HD1
                        If tx_resend_count = 3 Then

                            downloading_Timer.Enabled = False
                            downloading = False
                            ' Only tx_resend_count is cleared on giving up; rx_resend_count keeps
                            ' its value.
                            tx_resend_count = 0
                            If Not disable_error_msgs Then
                                STAT_lab2 = "SYS-MAN TX-Comm Problem"
                                Beep()
                                msg_flg2 = 0
                                msglog("", "", "", "", "", "", "GarnoNor", "SYS-MAN TX-Comm Problem")
                            Else

                                STAT_lab2 = "SYS-MAN TX-Comm Problem"


                                msg_flg2 = 1

                                msglog("", "", "", "", "", "", "GarnoNor", "SYS-MAN TX-Comm Problem")
                            End If

                            comm_poll_Timer.Enabled = False
                            comm_poll_Timer.Interval = poll_speed
                            comm_poll_Timer.Enabled = True
                            command_byte = &HC0
                            If Not downloading Then commTimer.Enabled = True
                            Exit Sub
                        End If

                        ' Counts resends 0 → 1 → 2 → 3. The fourth request finds 3 and takes the
                        ' branch above.
                        tx_resend_count = tx_resend_count + 1
                        downloading_Timer.Enabled = False
                        downloading_Timer.Enabled = True
                        STAT_lab2 = "SYS-MAN On-Line"
                        If Not disable_error_msgs Then
                            msg_flg2 = 0
                        Else
                            msg_flg2 = 1
                        End If
                        msglog("", "", "", "", "", "", "GarnoNor", "Re-sent Data Packet")


                        ' DoEvents processes queued window messages before the longer delay.
                        Application.DoEvents()
                        Dim response_byte(1) As Byte
                        ' The delay here is ten times the usual busy-wait length.
                        For myxc = 1 To sysman_comm_type_delay * 10
                        Next

                        ' &HA0 is 160, the value a frame must open with on the receive side. Three
                        ' of them are written ahead of the stored packet.
                        response_byte(0) = &HA0

                        With comm
                            ' If the port is closed, nothing is sent and the handler jumps to
                            ' check_timer.
                            If .IsOpen = False Then GoTo check_timer

                            ' poll_timeout_Timer runs only while CTS is awaited.
                            ' sysman_poll_timeout is reset first.
                            sysman_poll_timeout = False
                            poll_timeout_Timer.Enabled = True

                            comm.RtsEnable = True
                            ' CTS is checked up to sysman_comm_type_delay times. The bytes go out
                            ' on the first pass where CTS is held; if it never is, nothing is
                            ' written.
                            For myxc = 1 To sysman_comm_type_delay Step 1
                                If .CtsHolding = True Then
                                    poll_timeout_Timer.Enabled = False
                                    comm.Write(response_byte, 0, 1)
                                    comm.Write(response_byte, 0, 1)
                                    comm.Write(response_byte, 0, 1)

                                    ' The stored packet goes out one byte per Write, indices 0 to
                                    ' resend_data_ln − 1 of tx_resend_buffer.
                                    For myx As Integer = 0 To resend_data_ln - 1
                                        comm.Write(tx_resend_buffer, myx, 1)
                                    Next

                                    Exit For
                                End If
                            Next

                            '********Disable RS422 end-of data transmission flag*****

                            comm.RtsEnable = False
                            ' The timeout timer is stopped whether or not the packet was sent, and
                            ' RTS is lowered just before.
                            poll_timeout_Timer.Enabled = False

                        End With
                    ' &HD3 is a download request from the device. It is logged and handed to
                    ' download_Click as if the button had been pressed.
                    Case &HD3
                        rx_resend_count = 0

                        msg_flg2 = 0
                        STAT_lab2 = "SYS-MAN On-Line"

                        msglog("", "", "", "", "", "", "SYS-MAN", "Request Download")
                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next

                        ' This event's arguments are passed on as the click's arguments.
                        download_Click(Me, e)         'call download function
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub

                    ' &HD5 is a time request. The link is marked on-line, and both command fields
                    ' are set to &HD6.
                    Case &HD5
                        rx_resend_count = 0

                        msg_flg2 = 0
                        STAT_lab2 = "SYS-MAN On-Line"
                        msglog("", "", "", "", "", "", "SYS-MAN", "Request Time")
                        online = True
                        StatusLabel2.BackColor = DefaultBackColor
                        ' Both fields are set, so the request is not overwritten by a fallback to
                        ' the holder value.
                        command_byte = &HD6
                        command_byte_holder = &HD6
                        For myxc = 1 To sysman_comm_type_delay Step 1
                        Next

                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub
                    ' &HE1 reports a memory error. It is logged under the device label, and
                    ' command_byte returns to &HC0.
                    Case &HE1
                        rx_resend_count = 0
                        command_byte = &HC0
                        STAT_lab2 = "EPROM Error"
                        If Not disable_error_msgs Then
                            Beep()
                            msg_flg2 = 0
                        Else
                            msg_flg2 = 1
                        End If
                        msglog("", "", "", "", "", "", "SYS-MAN", "EPROM Error")
                    ' &HC0 coming back as a reply is logged as a successful loopback, with a beep.
                    Case &HC0
                        rx_resend_count = 0
                        command_byte = &HC0
                        STAT_lab2 = "Loopback Test Sucessful"
                        Beep()

                        msg_flg2 = 0
                        msglog("", "", "", "", "", "", "GarnoNor", "Loopback Test Sucessful")
                    ' &HFB asks for the frame as text. Rxd_data is built in frame order by
                    ' prepending, and &HFC is set as the reply.
                    Case &HFB
                        rx_resend_count = 0
                        command_byte = &HFC
                        Rxd_data_flag = True
                        ' Rxd_data is not cleared first, so the dump is prepended to whatever text
                        ' it already held. This loop adds the last five bytes, L − 4 to L, as hex.
                        For indx = Rcv_data_lenght To Rcv_data_lenght - 4 Step -1
                            Rxd_data = Hex(rvc_data_aray(indx)) & " " & Rxd_data
                        Next
                        ' For length L = 49, bytes 44 down to 4 are shown as characters when they
                        ' are printable ASCII (32 to 126) and as unpadded hex otherwise.
                        For indx = Rcv_data_lenght - 5 To Rcv_data_lenght - (Rcv_data_lenght - 4) Step -1
                            If rvc_data_aray(indx) > 31 And rvc_data_aray(indx) < 127 Then
                                Rxd_data = Chr(rvc_data_aray(indx)).ToString & " " & Rxd_data
                            Else
                                Rxd_data = Hex(rvc_data_aray(indx)) & " " & Rxd_data
                            End If
                        Next
                        ' The first three bytes (opening value, length and command) are always
                        ' shown as hex.
                        For indx = Rcv_data_lenght - (Rcv_data_lenght - 3) To 1 Step -1
                            Rxd_data = Hex(rvc_data_aray(indx)) & " " & Rxd_data
                        Next

                        ' Rxd_data_flag is true only while the text is being built.
                        Rxd_data_flag = False
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub

                    Case &HFC

                        rx_resend_count = 0
                        command_byte = &HC0
                    ' &HFE builds the same dump as &HFB, but with only the last two bytes forced
                    ' to hex and the text range running from L − 3 down to 4. &HFF is set.
                    Case &HFE
                        rx_resend_count = 0
                        command_byte = &HFF
                        Rxd_data_flag = True

                        ' Bytes L − 1 and L are shown as hex.
                        For indx = Rcv_data_lenght To Rcv_data_lenght - 1 Step -1
                            Rxd_data = Hex(rvc_data_aray(indx)) & " " & Rxd_data
                        Next

                        ' For L = 49, bytes 46 down to 4 are rendered as characters when
                        ' printable.
                        For indx = Rcv_data_lenght - 3 To Rcv_data_lenght - (Rcv_data_lenght - 4) Step -1
                            If rvc_data_aray(indx) > 31 And rvc_data_aray(indx) < 127 Then
                                Rxd_data = Chr(rvc_data_aray(indx)).ToString & " " & Rxd_data
                            Else
                                Rxd_data = Hex(rvc_data_aray(indx)) & " " & Rxd_data
                            End If
                        Next

                        For indx = Rcv_data_lenght - (Rcv_data_lenght - 3) To 1 Step -1
                            Rxd_data = Hex(rvc_data_aray(indx)) & " " & Rxd_data
                        Next
                        Rxd_data_flag = False
                        If Not downloading Then commTimer.Enabled = True
                        Exit Sub

                    ' &HFF is an acknowledgement: &HC0 is restored.
                    Case &HFF

                        rx_resend_count = 0
                        command_byte = &HC0

                    ' &H4C resets both command fields to &HC0 and clears both resend counters.
                    Case &H4C
                        command_byte = &HC0
                        command_byte_holder = &HC0
                        rx_resend_count = 0
                        tx_resend_count = 0

                    ' An unknown command uses the same three-strike rule as a bad checksum: a
                    ' resend is requested up to three times, then link trouble is reported.
                    Case Else
                        If rx_resend_count = 3 Then
                            downloading_Timer.Enabled = False
                            downloading = False
                            STAT_lab2 = "SYS-MAN RX-Comm Problem"
                            If Not disable_error_msgs Then
                                Beep()
                                msg_flg2 = 0
                            Else
                                msg_flg2 = 1
                            End If

                            msglog("", "", "", "", "", "", "GarnoNor", "SYS-MAN RX-Comm Problem")
                            comm_poll_Timer.Enabled = False
                            comm_poll_Timer.Interval = poll_speed
                            comm_poll_Timer.Enabled = True
                            command_byte = &HC0
                            If Not downloading Then commTimer.Enabled = True
                            Exit Sub
                        Else
                            ' &HD1 is set to ask for the frame again. The next good frame's check
                            ' further up turns it back to &HC0.
                            command_byte = &HD1
                            STAT_lab2 = "Unknown Command"
                            If Not disable_error_msgs Then
                                msg_flg2 = 0
                                Beep()
                            Else
                                msg_flg2 = 1
                            End If

                            msglog("", "", "", "", "", "", "SYS-MAN", "Unknown Command")
                            ' The fourth unknown command in a row finds 3 and takes the branch
                            ' above.
                            rx_resend_count = rx_resend_count + 1
                        End If
                End Select

            End If
' The common exit. commTimer comes back only when no download is running.
check_timer:
            If Not downloading Then commTimer.Enabled = True


        Catch ex As Exception
            ' Any exception while handling the frame lands here and is logged. commTimer is not
            ' re-armed on this path.
            STAT_lab2 = "KPC Receive Error, Check CLK Bat"
            If Not disable_error_msgs Then
                Beep()
                msg_flg2 = 0
            Else
                msg_flg2 = 1
            End If

            msglog("", "", "", "", "", "", "GarnoNor", "KPC Receive Error")
            message_comming = 0
            ' The buffer is discarded only if the port is still open, so the discard itself does
            ' not raise inside the handler.
            If comm.IsOpen Then comm.DiscardInBuffer()
            ReDim rvc_data_aray(256)
        End Try

    End Sub

End Class
