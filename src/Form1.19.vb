Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.IO
Imports System.IO.Ports
Imports MySql.Data.MySqlClient
Imports EASendMail
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Reporting.Map.WebForms.BingMaps

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one message from the controller, already held in rvc_data_aray, with byte 2 giving
    ''' the message type. It updates the on-line state and status text, logs and notifies events,
    ''' steps the code and configuration downloads, and leaves in command_byte the command for the
    ''' next poll tick. Any exception is caught at the end, which drops the message.
    ''' </summary>
    Public Sub ip_comm_event_Handler()
        Dim board_name As String
        Dim gate_status As String
        Dim unit As String
        Dim name As String
        Dim code As String
        Dim access_message As String
        Dim use_date As String
        Dim use_time As String
        Dim amother As String
        Dim board_num As Byte
        Dim sday As String
        ' tempint is set only by the board lookup loop in the &HEF case, and cases 22 to 29 read
        ' it afterwards as the index of the matched Boards row. When no row matches, the loop
        ' leaves it equal to the row count. For example, with three board rows and no match it
        ' ends at 3, and with an empty Boards table it stays at 0, which again equals the count.
        ' The checks "tempint < Count" and "tempint = Count" in those cases rely on this.
        Dim tempint As Short
        ' onsite_flag starts False for every message. Only one path sets it: an exit at a board
        ' whose direction starts with "Exit" when no OnSite row holds this code. It is read once,
        ' after the normal access log entry.
        Dim onsite_flag As Boolean = False
        Try
            ' Turning the timer off and on restarts its countdown, so commTimer elapses only after
            ' offline_time milliseconds pass with no message at all.
            commTimer.Enabled = False
            commTimer.Interval = offline_time
            commTimer.Enabled = True

            ' The message that brings the link back on-line is not dispatched. This branch resets
            ' the polling state and returns through Exit Sub before the Select on byte 2.
            If online = False Then
                ' ip_timer is turned off here and nothing in this handler turns it on again.
                ' comm_poll_Timer is stopped before its interval changes and restarted at
                ' dl_speed. The first polls after reconnecting therefore run at the download rate
                ' until a poll reply (&HC1) puts the interval back to poll_speed.
                ip_timer.Enabled = False
                comm_poll_Timer.Enabled = False

                comm_poll_Timer.Interval = dl_speed

                comm_poll_Timer.Enabled = True
                online = True
                ' StatusLabel2 goes back to the default control colour each time this handler
                ' marks the link on-line: here, in the &HEF event case, in the &HF5 branch with
                ' changes still waiting, and in &HD5.
                StatusLabel2.BackColor = System.Windows.Forms.Control.DefaultBackColor
                ' Every reset path in this handler sets command_byte to &HC0, so the next poll
                ' starts from that command rather than whatever was pending when the link dropped.
                command_byte = &HC0
                If downloading = False Then
                    commTimer.Enabled = True
                End If
                ' msg_flg2 is set just before each msglog call in this handler. It is 0 on most
                ' paths. It is 1 on the paths taken when disable_error_msgs is true, and on the
                ' on-line entries written after a resend request and at the end of &HF5.
                STAT_lab2 = "SYS-MAN On-Line"
                msg_flg2 = 0
                ' STAT_lab3 keeps the transport label. It is reused as a log field for the later
                ' "SYS-MAN On-Line" entries.
                Select Case IP_Protocol_Mode
                    ' An IP_Protocol_Mode other than the three listed leaves STAT_lab3 with its
                    ' previous value, and that value is what gets logged below.
                    Case "TCP"
                        If use_ddns = True Then
                            STAT_lab3 = "DDNS"
                        Else
                            STAT_lab3 = "TCP " + sysman_IP
                        End If


                    Case "UDP"
                        STAT_lab3 = "UDP " + sysman_IP
                    Case "P2P"
                        STAT_lab3 = "NetLink " + sysman_IP

                End Select
                ' The event cases show the order of msglog's arguments: date, weekday, time, unit,
                ' name, code, board and message. Here the date fields are empty and the transport
                ' label goes in the name position.
                msglog("", "", "", "", STAT_lab3, "", "GarnoNor", "SYS-MAN On-Line")

                ' In P2P mode, reconnecting removes any row in table p for this tibbo_mac_address.
                ' ExecuteReader runs the DELETE, and the reader is closed at once because no rows
                ' come back. A failure here skips the notification and the ip_slap_ctr reset
                ' below, while online is already true.
                If IP_Protocol_Mode = "P2P" Then
                    Dim mysqlconn_p2p As String
                    ' Only the server part of the connection string comes from settings, through
                    ' My.Settings.P2PServer. The database name, SSL mode and pooling options are
                    ' fixed in the text.
                    mysqlconn_p2p = "server=" & My.Settings.P2PServer & "; User ID=YOUR_USER_ID; password=YOUR_PASSWORD; database=codice; SslMode=none; Pooling=True; Min Pool Size=0; Max Pool Size=100;"
                    ' dbCon_p2p, sqlCmd_p2p and sqlDR_p2p are not declared in this method, so each
                    ' reconnection in P2P mode replaces the objects they held before.
                    dbCon_p2p = New MySqlConnection(mysqlconn_p2p)
                    strQuery_p2p = "DELETE FROM `p` WHERE `tmac` = @tmac"
                    sqlCmd_p2p = New MySqlCommand(strQuery_p2p, dbCon_p2p)
                    ' The MAC address is bound as the @tmac parameter value rather than joined
                    ' into the SQL text. The DELETE therefore matches it exactly as
                    ' tibbo_mac_address holds it.
                    sqlCmd_p2p.Parameters.AddWithValue("@tmac", tibbo_mac_address)
                    dbCon_p2p.Open()
                    sqlDR_p2p = sqlCmd_p2p.ExecuteReader()
                    sqlDR_p2p.Close()
                    dbCon_p2p.Close()
                End If

                ' = binds tighter than Or, so this reads as all_events_send Or
                ' (online_offline_send = True).
                If all_events_send Or online_offline_send = True Then

                    ' The subject keeps its leading and trailing spaces. The board argument of
                    ' send_notification is left empty because this notice is about the link, not a
                    ' keypad.
                    Dim subject As String = " SYS-MAN On-Line "

                    send_notification(Now, "", subject)
                End If
                ' ip_slap_ctr is cleared only on this reconnection path. The P2P database step
                ' above can throw, and then the outer Catch runs and this reset is skipped.
                ip_slap_ctr = 0
                Exit Sub
            Else
                ' pollcount stops counting at 8.
                If pollcount < 8 Then
                    pollcount = pollcount + 1
                End If
                STAT_lab2 = "SYS-MAN On-Line"
                ' While DL_mode is set, a download has been requested and the reply that starts it
                ' is awaited. Any other reply re-sends the request at once through
                ' comm_poll_TimerEventProcessor and is not dispatched. Modes 1 and 2 wait for &HC7
                ' and mode 3 waits for &HC3. The matching cases below clear DL_mode.
                If DL_mode > 0 Then
                    Select Case DL_mode
                        Case 1 'the codes are not updated
                            If rvc_data_aray(2) <> &HC7 Then
                                ' In each retry branch, command_byte_holder and command_byte are
                                ' given the same value before the poll processor is called
                                ' directly. The message that triggered the retry is then dropped
                                ' without being dispatched.
                                command_byte_holder = &HE9
                                command_byte = &HE9
                                Call comm_poll_TimerEventProcessor(Me, Nothing)
                                Exit Sub
                            End If
                        Case 2 'the codes are not updated
                            If rvc_data_aray(2) <> &HC7 Then
                                command_byte_holder = &HE7
                                command_byte = &HE7
                                Call comm_poll_TimerEventProcessor(Me, Nothing)

                                Exit Sub
                            End If
                        Case 3 'the codes are not updated
                            If rvc_data_aray(2) <> &HC3 Then
                                command_byte_holder = &HC2
                                command_byte = &HC2
                                Call comm_poll_TimerEventProcessor(Me, Nothing)
                                Exit Sub
                            End If
                    End Select
                End If
                ' command_byte is &HD1 while a resend request from Case Else is outstanding. Any
                ' reply that gets this far ends that state and logs the link as on-line again.
                If command_byte = &HD1 Then
                    msg_flg2 = 1
                    STAT_lab2 = "SYS-MAN On-Line"
                    ' STAT_lab3 still holds the transport label set on the last reconnection, so
                    ' this entry names the link that is in use.
                    msglog("", "", "", "", STAT_lab3, "", "GarnoNor", "SYS-MAN On-Line")
                    command_byte = &HC0
                    command_byte_holder = &HC0
                End If
            End If

            ' Byte 2 picks the handler. Cases that end in Exit Sub skip the commTimer re-enable
            ' after this Select and handle commTimer themselves. All other cases fall through to
            ' that shared step.
            Select Case rvc_data_aray(2)
                Case &HC1 'poll
                    ' &HEE is set after an event is processed. The next poll reply puts the
                    ' command back to &HC0.
                    If command_byte = &HEE Then
                        command_byte = &HC0
                        command_byte_holder = &HC0
                    End If
                    ' A valid poll reply ends any run of errors, so both resend counters go back
                    ' to zero. The next &HD1 request or unrecognised reply then starts counting
                    ' from the beginning.
                    rx_resend_count = 0
                    tx_resend_count = 0
                    ' Stopping the timer before the interval change and starting it after also
                    ' restarts its countdown, so the next poll comes a full poll_speed after this
                    ' reply.
                    comm_poll_Timer.Enabled = False

                    ' Poll replies return the timer to poll_speed. Event replies use dl_speed
                    ' instead.
                    comm_poll_Timer.Interval = poll_speed

                    comm_poll_Timer.Enabled = True

                Case &HEF
                    'true access message
                    online = True
                    StatusLabel2.BackColor = System.Windows.Forms.Control.DefaultBackColor

                    ' Field layout used below: bytes 3-5 are month, day and two-digit year; bytes
                    ' 6-8 are hour, minute and second; byte 9 is the board number; byte 10 is the
                    ' event status; bytes 11-16 are the unit; bytes 17-36 are the name; bytes
                    ' 37-46 are the code.
                    unit = ""
                    name = ""
                    code = ""
                    gate_status = ""
                    access_message = ""

                    ' The date starts as yyyy-MM-dd using the PC's current year.
                    use_date = Format(Today, "yyyy") + "-" + Format(rvc_data_aray(3), "00") + "-" + Format(rvc_data_aray(4), "00")
                    ' command_byte is set before any decoding. If a later step throws, it stays
                    ' &HEE, because the outer Catch does not change command_byte.
                    command_byte = &HEE
                    ' Only the receive counter is cleared here. tx_resend_count keeps its value
                    ' through event messages and is cleared by poll and download-step replies.
                    rx_resend_count = 0

                    ' Mid(use_date, 1, 2) keeps the first two year digits from the PC clock and
                    ' Mid(use_date, 5, 10) keeps "-MM-dd", so byte 5 replaces only the last two
                    ' digits of the year. For example, byte 5 = 7 gives a year ending in 07.
                    use_date = Mid(use_date, 1, 2) + Format(rvc_data_aray(5), "00") + Mid(use_date, 5, 10)

                    ' Hour values above 12 carry a PM marker worth 128, so 133 becomes 5 PM. The
                    ' bare hour is written back into rvc_data_aray(6).
                    If rvc_data_aray(6) > 12 Then
                        amother = " PM"
                        rvc_data_aray(6) = rvc_data_aray(6) - 128
                    Else
                        amother = " AM"
                    End If

                    ' Only the hour is not zero-padded. For example, 5 PM with 7 minutes and 9
                    ' seconds gives "5:07:09 PM".
                    use_time = CStr(rvc_data_aray(6)) + ":" + Format(rvc_data_aray(7), "00") + ":" + Format(rvc_data_aray(8), "00") + amother
                    ' CDate throws when the bytes do not form a valid date. Handling then ends in
                    ' the outer Catch, which also clears the receive buffer.
                    sday = CStr(Weekday(CDate(use_date), FirstDayOfWeek.Sunday))
                    ' sday first holds the day number counted from Sunday, 1 to 7. It is then
                    ' replaced by the full day name that WeekdayName gives for that number,
                    ' counted from the system's first day of the week. The name is passed to
                    ' msglog as the weekday field.
                    sday = WeekdayName(CInt(sday), False, FirstDayOfWeek.System)
                    ' The fixed-width fields keep their padding here. Trim is applied when they
                    ' are logged.
                    For tptr1 = 11 To 16
                        ' Chr turns each byte into one character. The unit is always 6 characters
                        ' and the name always 20, including any padding the controller sends.
                        unit = unit & Chr(rvc_data_aray(tptr1))
                    Next tptr1
                    For tptr2 = 17 To 36
                        name = name & Chr(rvc_data_aray(tptr2))
                    Next tptr2
                    ' Code positions holding "X" are dropped, so "1234XXXXXX" gives "1234".
                    For tptr3 = 37 To 46
                        If Chr(rvc_data_aray(tptr3)) <> "X" Then
                            code = code & Chr(rvc_data_aray(tptr3))
                        End If
                    Next tptr3
                    ' This is the default label when byte 9 matches no board row. gate_status then
                    ' stays empty, which later skips on-site tracking.
                    board_name = rvc_data_aray(9).ToString + " -Not Defined"
                    For tempint = 0 To KP_BoardsDataSet.Boards.Count - 1
                        ' The board column is compared as text with the decimal board number. On a
                        ' match, tempint keeps that row's index, and the count updates later in
                        ' this event use it. With no match it ends at the row count, and the board
                        ' is taken as one with counts off.
                        If KP_BoardsDataSet.Boards.Rows(tempint)("board") = rvc_data_aray(9).ToString Then
                            board_name = rvc_data_aray(9).ToString + " -" + KP_BoardsDataSet.Boards.Rows(tempint)("Name").ToString
                            gate_status = KP_BoardsDataSet.Boards.Rows(tempint)("EntryExit")
                            Exit For
                        End If
                    Next
                    ' Byte 10 selects the event. Each branch sets access_message and decides what
                    ' is logged, notified and counted.
                    Select Case rvc_data_aray(10)

                        Case 1
                            ' Restart events are logged under the fixed controller label, whatever
                            ' board number byte 9 holds.
                            board_name = "SYS-MAN"
                            access_message = "Re-Started"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            ' Case 1 clears unit, name and code before logging. It sends no
                            ' notification under any setting.
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)


                        Case 2
                            access_message = "Access Granted"

                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                ' A missing wave file only changes the status text here. The other
                                ' cases call Play without a local Try, so there the exception
                                ' reaches the outer Catch and nothing after it in that event runs.
                                Try
                                    My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                Catch ex As Exception
                                    STAT_lab2 = "Missing Tracking Audio File"
                                End Try
                                ' Tracked codes notify when send_tenant_tracking or
                                ' all_events_send is on, with a subject that starts "Tenant
                                ' Tracking". Untracked codes notify only under all_events_send,
                                ' with the plain "Unit: ... Name: ..." subject.
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Access Granted " + use_time

                                    ' board_name is passed to send_notification before any "Codice
                                    ' " prefix is added further down. Notifications from the
                                    ' access cases therefore carry the plain board label.
                                    send_notification(Now, board_name, subject)
                                End If
                            ElseIf all_events_send = True Then
                                Dim subject As String = "Unit: " + Trim(unit) + " Name: " + Trim(name) + " Access Granted " + use_time

                                send_notification(Now, board_name, subject)
                            End If

' Cases 4 and 28 jump here, so Payment Due and PassBack access share the on-site, count, testing
' and log handling of Access Granted. Case 4 has already set paymentdue_flag before jumping.
L3:
                            ' The table is refilled before searching, so the match is made against
                            ' the stored on-site rows.
                            On_site.OnSiteTableAdapter.Fill(On_site.KeypadDataSet.OnSite)
                            ' The first row with this code wins. Entry adds 1 to Count. A
                            ' gate_status starting with "Exit" subtracts 1 and deletes the row
                            ' when Count reaches 0. Any other gate_status, including the empty one
                            ' left by an undefined board, leaves the row untouched and skips the
                            ' save.
                            For i = 0 To On_site.KeypadDataSet.OnSite.Count - 1
                                ' The comparison uses code exactly as it was built from bytes
                                ' 37-46: "X" positions are removed but no spaces are trimmed.
                                ' OnSite rows are stored the same way, so the two forms match.
                                If On_site.KeypadDataSet.OnSite.Rows(i)("code") = code Then
                                    On_site.KeypadDataSet.OnSite.Rows(i)("lastusetime") = use_time
                                    On_site.KeypadDataSet.OnSite.Rows(i)("lastlocation") = board_name
                                    If gate_status = "Entry" Then
                                        On_site.KeypadDataSet.OnSite.Rows(i)("Count") = On_site.KeypadDataSet.OnSite.Rows(i)("Count") + 1
                                    ElseIf Microsoft.VisualBasic.Left$(gate_status, 4) = "Exit" Then
                                        On_site.KeypadDataSet.OnSite.Rows(i)("Count") = On_site.KeypadDataSet.OnSite.Rows(i)("Count") - 1

                                        ' Because a row is deleted when Count reaches 0, a code
                                        ' that has exited as often as it entered has no row left.
                                        ' For example, entry, entry, exit, exit moves Count from 1
                                        ' to 2 to 1 to 0 and deletes the row. A third exit then
                                        ' takes the no-row path and sets onsite_flag.
                                        If On_site.KeypadDataSet.OnSite.Rows(i)("Count") = 0 Then
                                            ' Delete only marks the row. The Update call below is
                                            ' what removes it from the database.
                                            On_site.KeypadDataSet.OnSite(i).Delete()
                                        End If
                                    Else
                                        ' By this point lastusetime and lastlocation are already
                                        ' set on the row in the DataSet. This branch skips EndEdit
                                        ' and Update, so those edits are not written to the
                                        ' database here.
                                        GoTo EXIT1
                                    End If

                                    ' EndEdit and Update write the change, including any deletion,
                                    ' back to the database.
                                    On_site.OnSiteBindingSource.EndEdit()
                                    On_site.OnSiteTableAdapter.Update(On_site.KeypadDataSet.OnSite)

                                    GoTo EXIT1
                                End If
                            Next
                            ' No on-site row was found. An entry creates one with Count 1. An exit
                            ' with no recorded entry sets onsite_flag, which later logs "Tailgated
                            ' on Entry".
                            If gate_status = "Entry" Then
                                ' NewRow makes a typed row that is not yet in the table. It joins
                                ' OnSite only at Rows.Add, and Update then inserts it.
                                Dim row As keypadDataSet.OnSiteRow
                                row = On_site.KeypadDataSet.OnSite.NewRow()
                                ' A row created for a case 4 event gets status Payment Due, and
                                ' the flag is cleared as it is used.
                                If paymentdue_flag = True Then
                                    paymentdue_flag = False
                                    row.status = "Payment Due"
                                Else
                                    row.status = "Current"
                                End If
                                row.lastlocation = board_name
                                row.lastusetime = use_time
                                ' onsitetime and lastusetime start equal. Later events for this
                                ' code update only lastusetime.
                                row.onsitetime = use_time
                                row.entrydate = use_date
                                row.count = 1
                                ' UserName, Unit and code are stored with their fixed-width
                                ' padding. Later code comparisons in this block then match the
                                ' same untrimmed text.
                                row.UserName = name
                                row.Unit = unit
                                row.code = code
                                ' Like the tracking checks, this VIP check builds a
                                ' DataTable.Select filter from LTrim(code). Only leading spaces
                                ' are removed before the comparison with the codes table.
                                If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and vip = 'true'").Length > 0 Then
                                    row.VIP = True
                                Else
                                    row.VIP = False
                                End If
                                On_site.KeypadDataSet.OnSite.Rows.Add(row)
                                On_site.OnSiteBindingSource.EndEdit()
                                On_site.OnSiteTableAdapter.Update(On_site.KeypadDataSet.OnSite)
                            ElseIf Microsoft.VisualBasic.Left$(gate_status, 4) = "Exit" Then
                                onsite_flag = True

                            End If
' Every on-site path reaches this point, including the early GoTo for an existing row.
' on_site_update is set even when nothing changed, and a payment-due flag not used by a new row
' is cleared, so it does not reach the next event.
EXIT1:
                            on_site_update = True
                            paymentdue_flag = False
                            ' The counts switch, the entry/exit direction and the f1 and f2
                            ' tallies are those of Boards.Rows(tempint), the row found by the
                            ' board lookup.
                            If tempint < KP_BoardsDataSet.Boards.Count AndAlso KP_BoardsDataSet.Boards.Rows(tempint)("counts") = True Then
                                ' f1 on the board row counts every access at a counting board. f2
                                ' and the site totals move only when accessadd is set in the first
                                ' counts row.
                                KP_BoardsDataSet.Boards.Rows(tempint)("f1") = KP_BoardsDataSet.Boards.Rows(tempint)("f1") + 1
                                If KP_BoardsDataSet.Boards.Rows(tempint)("entryexit") = "Entry" Then
                                    ' Only the first row of the counts table is read or written,
                                    ' so that row must exist for the counting branches to run.
                                    If KP_BoardsDataSet.counts.Rows(0)("accessadd") = True Then
                                        KP_BoardsDataSet.Boards.Rows(tempint)("f2") = KP_BoardsDataSet.Boards.Rows(tempint)("f2") + 1
                                        KP_BoardsDataSet.counts.Rows(0)("total1") = KP_BoardsDataSet.counts.Rows(0)("total1") + 1
                                        KP_BoardsDataSet.counts.Rows(0)("et1") = KP_BoardsDataSet.counts.Rows(0)("et1") + 1
                                    End If
                                    ' ea counts every entry access whether or not accessadd is
                                    ' set. et1 and total1 change only when accessadd is true.
                                    KP_BoardsDataSet.counts.Rows(0)("ea") = KP_BoardsDataSet.counts.Rows(0)("ea") + 1
                                ElseIf Microsoft.VisualBasic.Left$(KP_BoardsDataSet.Boards.Rows(tempint)("entryexit"), 4) = "Exit" Then
                                    If KP_BoardsDataSet.counts.Rows(0)("accessadd") = True Then
                                        KP_BoardsDataSet.Boards.Rows(tempint)("f2") = KP_BoardsDataSet.Boards.Rows(tempint)("f2") + 1
                                        Dim tempint2 As Integer
                                        ' Exits floor total1 at zero. From 0, tempint2 is -1 and 0
                                        ' is stored.
                                        tempint2 = KP_BoardsDataSet.counts.Rows(0)("total1") - 1
                                        If tempint2 > 0 Then
                                            KP_BoardsDataSet.counts.Rows(0)("total1") = tempint2
                                        Else
                                            KP_BoardsDataSet.counts.Rows(0)("total1") = 0
                                        End If
                                        ' On the exit side, xt1 follows accessadd, while access
                                        ' and xa below count every exit access. Entries add to ea
                                        ' only and never to access.
                                        KP_BoardsDataSet.counts.Rows(0)("xt1") = KP_BoardsDataSet.counts.Rows(0)("xt1") + 1
                                    End If
                                    KP_BoardsDataSet.counts.Rows(0)("access") = KP_BoardsDataSet.counts.Rows(0)("access") + 1
                                    KP_BoardsDataSet.counts.Rows(0)("xa") = KP_BoardsDataSet.counts.Rows(0)("xa") + 1
                                End If
                                ' The datasets are saved after sign_control, so an exception there
                                ' leaves these count changes unsaved.
                                If full_sign_stat <> 2 Then
                                    sign_control()
                                End If
                                BoardsBindingSource.EndEdit()
                                CountsBindingSource.EndEdit()

                                ' Boards is saved before counts. If the Boards update throws, the
                                ' counts changes are not saved and the outer Catch ends the
                                ' message.
                                BoardsTableAdapter.Update(KP_BoardsDataSet.Boards)
                                CountsTableAdapter.Update(KP_BoardsDataSet.counts)

                            End If

                            ' Masking happens after the on-site lookup, so OnSite rows are kept
                            ' and matched on each user's own code, and only the log shows the mask.
                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If
                            ' Testing takes priority over remote processing. A test result clears
                            ' processingRemoteCode, while a remote code only prefixes board_name
                            ' with "Codice " (the flag ends with the event). sim_kp_top and sim_kp_bottom
                            ' get the name and message before "Testing: " is prefixed.
                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            msg_flg2 = 0
                            ' The log gets code after masking, access_message after any "Testing:
                            ' " prefix, and board_name after any "Codice " prefix. All three
                            ' changes are made before this call.
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then
                                ' The balloon stays up for 5000 ms. Its title is the message
                                ' followed by the trimmed name and unit, and its text is the board
                                ' label and the time.
                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If

                            ' onsite_flag is set only when an exit finds no on-site row. The entry
                            ' is logged after the normal access entry, and the exit time goes into
                            ' the notification.
                            If onsite_flag = True Then
                                msg_flg2 = 0
                                ' This second entry uses the same possibly masked code and
                                ' possibly prefixed board as the access entry. Its message is
                                ' fixed and does not get the "Testing: " prefix.
                                msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, "Tailgated on Entry")
                                If all_events_send = True Or tailgate_send = True Then
                                    Dim subject As String = "Unit: " + Trim(unit) + " Name: " + Trim(name) + " Tailgated on Entry, Exit Time:" + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            End If
                        Case 3
                            access_message = "Vacant Unit"

                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Vacant Unit " + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            ElseIf all_events_send = True Then
                                Dim subject As String = "Unit: " + Trim(unit) + " Name: " + Trim(name) + " Vacant Unit " + use_time

                                send_notification(Now, board_name, subject)
                            End If

                            ' unit and name are used in the notifications above and then cleared,
                            ' so the log entry and the test display show neither.
                            unit = ""
                            name = ""

                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            ' Case 3 has no "show codes" step, so this entry logs the code as
                            ' received even when masking is turned off.
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then
                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If
                        Case 4
                            ' Payment Due access sends its notification here and then joins the
                            ' Access Granted handling at L3. After L3 the only other notification
                            ' it can send is the tailgate notice.
                            access_message = "Payment Due, Access"

                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Payment Due, Access " + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            ElseIf all_events_send = True Then
                                Dim subject As String = "Unit: " + Trim(unit) + " Name: " + Trim(name) + " Payment Due, Access " + use_time

                                send_notification(Now, board_name, subject)
                            End If
                            ' Case 4 continues as an access. The flag marks a new on-site row as
                            ' Payment Due, and L3 applies the same on-site, count and log handling
                            ' as Access Granted.
                            paymentdue_flag = True
                            GoTo L3
                        Case 5
                            ' Cases 5, 6, 7, 8, 16, 27 and 31 follow one pattern. First comes the
                            ' tracking sound and notification, then the code mask, then the
                            ' testing or remote prefix, then the log entry, and finally the
                            ' optional balloon. None of them changes OnSite rows or counts.
                            access_message = "Locked Out"

                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Locked Out " + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            ElseIf all_events_send = True Then
                                Dim subject As String = "Unit: " + Trim(unit) + " Name: " + Trim(name) + " Locked Out " + use_time

                                send_notification(Now, board_name, subject)
                            End If

                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If

                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then
                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If

                        Case 6
                            access_message = "Auto Expired"

                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Auto Expired " + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            ElseIf all_events_send = True Then
                                Dim subject As String = "Unit: " + Trim(unit) + " Name: " + Trim(name) + " Auto Expired " + use_time

                                send_notification(Now, board_name, subject)
                            End If

                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If

                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then
                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If
                        ' Unknown Status does not apply the "show codes" mask.
                        Case 0
                            access_message = "Unknown Status"

                            msg_flg2 = 0

                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            ' Unknown Status is logged but never notified, whatever the
                            ' notification settings are.
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then
                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If

                        Case 7
                            access_message = "Area Violation"

                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Area Violation " + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            ElseIf all_events_send = True Then
                                Dim subject As String = "Unit: " + Trim(unit) + " Name: " + Trim(name) + " Area Violation " + use_time

                                send_notification(Now, board_name, subject)
                            End If

                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If

                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then
                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If
                        Case 8
                            access_message = "Time Violation"

                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Time Violation " + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            ElseIf all_events_send = True Then
                                Dim subject As String = "Unit: " + Trim(unit) + " Name: " + Trim(name) + " Time Violation " + use_time

                                send_notification(Now, board_name, subject)
                            End If

                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If

                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then
                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If
                        Case 9
                            ' Invalid codes are not masked, so the entered digits reach the log
                            ' and the notification subject.
                            access_message = "Invalid Code"
                            unit = ""
                            name = ""

                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            ' When code equals the literal "00000000", nothing is logged or
                            ' notified here. The balloon below can still appear if
                            ' beep_with_access is set.
                            If code <> "00000000" Then
                                msg_flg2 = 0
                                msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)

                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)

                                If all_events_send = True Then
                                    Dim subject As String = code + " Invalid Code " + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            End If
                            If beep_with_access = True Then
                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)

                            End If
                        Case 10
                            access_message = "Keypad Reset"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)

                            ' Keypad reset and on-line notices are sent when online_offline_send
                            ' or all_events_send is on. They do not depend on any tracking
                            ' setting.
                            If online_offline_send = True Or all_events_send = True Then
                                Dim subject As String = " Keypad Reset " + use_time

                                send_notification(Now, board_name, subject)
                            End If

                        Case 11
                            access_message = "Keypad On-Line"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)

                            ' The board label starts with the board number, so its first two
                            ' characters give the number: "3 -Gate" reads as 3 and "12 -Gate" as
                            ' 12. Status column b<n> then records this keypad as on-line (False)
                            ' or off-line (True).
                            board_num = Val(Microsoft.VisualBasic.Left$(board_name, 2))
                            log_DataSet.status.Rows(0)("b" + board_num.ToString) = False

                            ' Validate commits pending edits in bound controls before the binding
                            ' source ends its edit and the table is saved.
                            Me.Validate()
                            StatusBindingSource.EndEdit()
                            StatusTableAdapter.Update(log_DataSet.status)
                            ' board_stat stays True while any of b1..b32 is still set, and the
                            ' result does not depend on which active row is visited. If no board
                            ' row is Active, the scan is skipped and board_stat is cleared.
                            For tempI = 0 To KP_BoardsDataSet.Boards.Rows.Count - 1
                                If KP_BoardsDataSet.Boards.Rows(tempI)("Active") = True Then
                                    For tempc = 1 To 32

                                        If log_DataSet.status.Rows(0)("b" + tempc.ToString) = True Then
                                            Board_status1 = True
                                            log_DataSet.status.Rows(0)("board_stat") = True
                                            GoTo VALOUT
                                        End If

                                    Next

                                End If

                            Next
                            Board_status1 = False
                            log_DataSet.status.Rows(0)("board_stat") = False
VALOUT:
                            ' This second save writes board_stat. The earlier save in this case
                            ' wrote only the b<n> change.
                            Me.Validate()

                            StatusBindingSource.EndEdit()
                            StatusTableAdapter.Update(log_DataSet.status)

                            If online_offline_send = True Or all_events_send = True Then
                                Dim subject As String = " Keypad On-Line " + use_time

                                send_notification(Now, board_name, subject)
                            End If
                        Case 12
                            access_message = "Keypad Off-Line"

                            unit = ""
                            name = ""
                            code = ""
                            ' An off-line keypad beeps whether or not disable_error_msgs is set.
                            Beep()
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            board_num = Val(Microsoft.VisualBasic.Left$(board_name, 2))

                            ' One b<n> flag set to True is enough to make board_stat true, so this
                            ' case sets it directly without the scan used when a keypad comes
                            ' on-line.
                            log_DataSet.status.Rows(0)("b" + board_num.ToString) = True
                            Board_status1 = True
                            log_DataSet.status.Rows(0)("board_stat") = True
                            Me.Validate()
                            StatusBindingSource.EndEdit()
                            StatusTableAdapter.Update(log_DataSet.status)

                            If online_offline_send = True Or all_events_send = True Then
                                Dim subject As String = " Keypad Off-Line " + use_time

                                send_notification(Now, board_name, subject)
                            End If

                        Case 13
                            access_message = "Keypad command Error"
                            unit = ""
                            name = ""
                            code = ""
                            ' Command and checksum errors are logged and beep only when
                            ' disable_error_msgs is false. Neither one ever sends a notification.
                            If disable_error_msgs = False Then
                                Beep()
                                msg_flg2 = 0
                                msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            End If
                        Case 14
                            access_message = "Keypad Chk-Sum Error"
                            unit = ""
                            name = ""
                            code = ""
                            If disable_error_msgs = False Then
                                Beep()
                                msg_flg2 = 0
                                msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            End If

                        Case 15
                            access_message = "Latch Code"

                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If

                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If


                            ' Here the log and balloon come before the tracking check, and that
                            ' check runs on the code after masking.
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then

                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If

                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Latch Code " + use_time

                                    send_notification(Now, board_name, subject)
                                End If

                            ElseIf all_events_send = True Then
                                ' The untracked subject puts the name before the unit and has no
                                ' "Unit:" or "Name:" labels. Cases 16, 26, 27, 28 and 31 do the
                                ' same, unlike cases 2 to 8.
                                Dim subject As String = Trim(name) + ", " + Trim(unit) + " Latch Code " + use_time

                                send_notification(Now, board_name, subject)
                            End If

                        Case 16

                            access_message = "Not Active"

                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Not Active " + use_time

                                    send_notification(Now, board_name, subject)
                                End If

                            ElseIf all_events_send = True Then
                                Dim subject As String = Trim(name) + ", " + Trim(unit) + " Not Active " + use_time
                                send_notification(Now, board_name, subject)
                            End If

                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If

                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then

                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If

                        Case 20
                            access_message = "Tamper Reset"
                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If send_tamper = True Or all_events_send = True Then
                                ' Tamper notices use access_message itself as the subject, with no
                                ' time added. The time of the event reaches only the log.
                                send_notification(Now, board_name, access_message)
                            End If
                        Case 21
                            access_message = "Tamper Alarm"

                            unit = ""
                            name = ""
                            code = ""
                            ' The tamper alarm beeps and is logged whatever send_tamper is. The
                            ' setting only decides the notification.
                            Beep()
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)

                            If send_tamper = True Or all_events_send = True Then
                                send_notification(Now, board_name, access_message)
                            End If

                        ' When counts is off, input 2 acts as an alarm input instead of a counter.
                        ' Case 22 is its reset and case 23 its alarm.
                        Case 22
                            If tempint < KP_BoardsDataSet.Boards.Count AndAlso KP_BoardsDataSet.Boards.Rows(tempint)("counts") = True Then
                                ' input2 on the board row counts every input 2 pulse at a counting
                                ' board. in2add then decides whether the pulse also moves f2 and
                                ' the site totals.
                                KP_BoardsDataSet.Boards.Rows(tempint)("input2") = KP_BoardsDataSet.Boards.Rows(tempint)("input2") + 1
                                If KP_BoardsDataSet.Boards.Rows(tempint)("entryexit") = "Entry" Then
                                    If KP_BoardsDataSet.counts.Rows(0)("in2add") = True Then
                                        KP_BoardsDataSet.Boards.Rows(tempint)("f2") = KP_BoardsDataSet.Boards.Rows(tempint)("f2") + 1
                                        KP_BoardsDataSet.counts.Rows(0)("total1") = KP_BoardsDataSet.counts.Rows(0)("total1") + 1
                                        KP_BoardsDataSet.counts.Rows(0)("et1") = KP_BoardsDataSet.counts.Rows(0)("et1") + 1

                                    End If
                                    ' ei2 counts entry-side pulses whether or not in2add is set.
                                    KP_BoardsDataSet.counts.Rows(0)("ei2") = KP_BoardsDataSet.counts.Rows(0)("ei2") + 1

                                Else
                                    ' Unlike cases 24 and 29, any direction other than Entry
                                    ' counts as an exit here.
                                    If KP_BoardsDataSet.counts.Rows(0)("in2add") = True Then
                                        KP_BoardsDataSet.Boards.Rows(tempint)("f2") = KP_BoardsDataSet.Boards.Rows(tempint)("f2") + 1
                                        Dim tempint2 As Integer
                                        tempint2 = KP_BoardsDataSet.counts.Rows(0)("total1") - 1
                                        If tempint2 > 0 Then
                                            KP_BoardsDataSet.counts.Rows(0)("total1") = tempint2
                                        Else
                                            KP_BoardsDataSet.counts.Rows(0)("total1") = 0
                                        End If
                                        KP_BoardsDataSet.counts.Rows(0)("xt1") = KP_BoardsDataSet.counts.Rows(0)("xt1") + 1

                                    End If
                                    ' counts.input2 and xi2 count only exit-side pulses.
                                    ' Entry-side pulses add to ei2 and not to counts.input2.
                                    KP_BoardsDataSet.counts.Rows(0)("input2") = KP_BoardsDataSet.counts.Rows(0)("input2") + 1
                                    KP_BoardsDataSet.counts.Rows(0)("xi2") = KP_BoardsDataSet.counts.Rows(0)("xi2") + 1

                                End If
                                If full_sign_stat <> 2 Then
                                    sign_control()
                                End If
                                BoardsBindingSource.EndEdit()
                                CountsBindingSource.EndEdit()
                                BoardsTableAdapter.Update(KP_BoardsDataSet.Boards)
                                CountsTableAdapter.Update(KP_BoardsDataSet.counts)
                            Else
                                ' The message text comes from input2_reset rather than a fixed
                                ' string, and unit, name and code are cleared so the log shows
                                ' only that text.
                                access_message = input2_reset
                                unit = ""
                                name = ""
                                code = ""
                                If send_alarm2 = True Or all_events_send Then
                                    ' alarm2_state is kept per board, indexed by byte 9. An alarm
                                    ' moves it from 0 to 1 and records the time. This reset logs
                                    ' and notifies only from state 2, which no path in this
                                    ' handler sets. When notifications are off, the reset is
                                    ' always logged. The state then returns to 0.
                                    If alarm2_state(rvc_data_aray(9)) = 2 Then

                                        msg_flg2 = 0
                                        msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)

                                        send_notification(Now, board_name, access_message)
                                    End If
                                    ' alarm2_time is cleared to nulldate whenever notifications
                                    ' are on, even when the state was not 2 and nothing was
                                    ' logged.
                                    alarm2_time(rvc_data_aray(9)) = nulldate
                                Else
                                    msg_flg2 = 0
                                    msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                                End If
                                ' The per-board state always returns to 0 here. The next alarm for
                                ' the same byte-9 board is then treated as a new one and records a
                                ' new start time.
                                alarm2_state(rvc_data_aray(9)) = 0
                                ' For a KNOX Box, all 32 relay command slots get &HDE and slot 33
                                ' gets 14. Any a2_board other than None then queues &HCE; other
                                ' boards leave the array as it is.
                                If a2_board <> "None" Then
                                    Select Case a2_board
                                        Case "KNOX Box"
                                            For indx3 = 1 To 32
                                                relay_command_byte_array(indx3) = &HDE
                                            Next
                                            relay_command_byte_array(33) = 14
                                    End Select
                                    command_byte_holder = &HCE
                                    command_byte = &HCE
                                End If
                            End If

                        Case 23
                            ' Errors in this case show a message box instead of reaching the outer
                            ' Catch.
                            Try
                                ' The alarm branch runs when byte 9 matched no board, which leaves
                                ' tempint equal to the row count, or when the matched board has
                                ' counts off. OrElse keeps the row indexer from being evaluated
                                ' when no row matched.
                                If tempint = KP_BoardsDataSet.Boards.Count OrElse KP_BoardsDataSet.Boards.Rows(tempint)("counts") = False Then
                                    access_message = input2_alarm

                                    unit = ""
                                    name = ""
                                    code = ""
                                    ' With send_alarm2 on, the alarm itself is not logged here,
                                    ' and only its state and time are recorded. Only the first
                                    ' alarm from idle sets the time, so repeats keep the original
                                    ' start.
                                    If send_alarm2 = False Then
                                        msg_flg2 = 0
                                        msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                                        Beep()
                                    End If
                                    If alarm2_state(rvc_data_aray(9)) = 0 Then
                                        alarm2_state(rvc_data_aray(9)) = 1
                                        alarm2_time(rvc_data_aray(9)) = Now
                                    End If

                                    If a2_board <> "None" Then
                                        Select Case a2_board
                                            Case "KNOX Box"
                                                For indx3 = 1 To 32
                                                    ' The alarm loads &HD3 into slots 1-32 and 3 into
                                                    ' slot 33, where the input 2 reset loads &HDE and
                                                    ' 14. Both then queue &HCE.
                                                    relay_command_byte_array(indx3) = &HD3
                                                Next
                                                relay_command_byte_array(33) = 3
                                        End Select
                                        command_byte_holder = &HCE
                                        command_byte = &HCE
                                    End If
                                End If
                            Catch ex As Exception
                                ' The message box appears even when disable_error_msgs is set,
                                ' because this Try does not check that flag.
                                MsgBox(ex.ToString)
                            End Try
                        Case 24
                            ' Case 24 is the input 1 counterpart of case 22. The counting branch
                            ' uses in1add, ei1, input1 and xi1, and the other branch resets the
                            ' input 1 alarm. Here the board direction must start with "Exit" to
                            ' count as an exit, so any other text is counted on neither side.
                            If tempint < KP_BoardsDataSet.Boards.Count AndAlso KP_BoardsDataSet.Boards.Rows(tempint)("counts") = True Then
                                KP_BoardsDataSet.Boards.Rows(tempint)("input1") = KP_BoardsDataSet.Boards.Rows(tempint)("input1") + 1
                                If KP_BoardsDataSet.Boards.Rows(tempint)("entryexit") = "Entry" Then
                                    If KP_BoardsDataSet.counts.Rows(0)("in1add") = True Then
                                        KP_BoardsDataSet.Boards.Rows(tempint)("f2") = KP_BoardsDataSet.Boards.Rows(tempint)("f2") + 1
                                        KP_BoardsDataSet.counts.Rows(0)("total1") = KP_BoardsDataSet.counts.Rows(0)("total1") + 1
                                        KP_BoardsDataSet.counts.Rows(0)("et1") = KP_BoardsDataSet.counts.Rows(0)("et1") + 1
                                    End If
                                    KP_BoardsDataSet.counts.Rows(0)("ei1") = KP_BoardsDataSet.counts.Rows(0)("ei1") + 1

                                ElseIf Microsoft.VisualBasic.Left$(KP_BoardsDataSet.Boards.Rows(tempint)("entryexit"), 4) = "Exit" Then
                                    If KP_BoardsDataSet.counts.Rows(0)("in1add") = True Then
                                        KP_BoardsDataSet.Boards.Rows(tempint)("f2") = KP_BoardsDataSet.Boards.Rows(tempint)("f2") + 1
                                        Dim tempint2 As Integer
                                        tempint2 = KP_BoardsDataSet.counts.Rows(0)("total1") - 1
                                        If tempint2 > 0 Then
                                            KP_BoardsDataSet.counts.Rows(0)("total1") = tempint2
                                        Else
                                            KP_BoardsDataSet.counts.Rows(0)("total1") = 0
                                        End If
                                        KP_BoardsDataSet.counts.Rows(0)("xt1") = KP_BoardsDataSet.counts.Rows(0)("xt1") + 1
                                    End If
                                    KP_BoardsDataSet.counts.Rows(0)("input1") = KP_BoardsDataSet.counts.Rows(0)("input1") + 1
                                    KP_BoardsDataSet.counts.Rows(0)("xi1") = KP_BoardsDataSet.counts.Rows(0)("xi1") + 1
                                End If
                                If full_sign_stat <> 2 Then
                                    sign_control()
                                End If
                                BoardsBindingSource.EndEdit()
                                CountsBindingSource.EndEdit()
                                BoardsTableAdapter.Update(KP_BoardsDataSet.Boards)
                                CountsTableAdapter.Update(KP_BoardsDataSet.counts)
                            Else
                                access_message = input1_reset
                                unit = ""
                                name = ""
                                code = ""
                                ' The rule matches the input 2 reset. With notifications on, the
                                ' reset is logged and sent only from state 2. With them off, it is
                                ' always logged.
                                If send_alarm1 = True Or all_events_send Then
                                    If alarm1_state(rvc_data_aray(9)) = 2 Then
                                        msg_flg2 = 0
                                        msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                                        send_notification(Now, board_name, access_message)
                                    End If
                                    alarm1_time(rvc_data_aray(9)) = nulldate

                                Else

                                    msg_flg2 = 0
                                    msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                                End If
                                ' This runs only when input 1 was in alarm (state 1). The board's
                                ' input1 flag in KP_Boards.mdb is cleared and the Boards table is
                                ' reloaded. The ? placeholders are bound by position, so the
                                ' parameter names are ignored, but @input1 must be added before
                                ' @board.
                                Try
                                    ' alarm1_state is read here before it is set to 0 at the end
                                    ' of this branch. The database flag is therefore cleared only
                                    ' when an input 1 alarm had moved this board to state 1.
                                    If alarm1_state(rvc_data_aray(9)) = 1 Then
                                        ' Create connection and command object
                                        Dim connString As String = My.Settings.KP_BoardsConnectionString
                                        Dim strSQL As String = "SELECT * FROM boards WHERE board = ?;"
                                        Dim updateSQL As String = "UPDATE boards SET input1 = ? WHERE board = ?"

                                        ' Open connection and execute query
                                        Using conn As New Mono.Data.Sqlite.SqliteConnection(connString)

                                            conn.Open()

                                            Using comm As New Mono.Data.Sqlite.SqliteCommand(strSQL, conn)

                                                ' The SELECT only checks that a boards row exists
                                                ' for this board number. Read moves to that row, but
                                                ' none of its columns is read.
                                                comm.Parameters.AddWithValue("@board", rvc_data_aray(9).ToString)

                                                Using Record As Mono.Data.Sqlite.SqliteDataReader = comm.ExecuteReader()
                                                    If Record.HasRows Then

                                                        Record.Read()
                                                        ' found row, update it
                                                        Using comm2 As New Mono.Data.Sqlite.SqliteCommand(updateSQL, conn)
                                                            comm2.Parameters.AddWithValue("@input1", False)
                                                            comm2.Parameters.AddWithValue("@board", rvc_data_aray(9).ToString)
                                                            comm2.ExecuteNonQuery()
                                                            comm2.ExecuteNonQuery()
                                                        End Using
                                                        ' Boards is refilled so the in-memory table shows
                                                        ' the new input1 value written to the database.
                                                        BoardsTableAdapter.Fill(KP_BoardsDataSet.Boards)

                                                    End If

                                                    Record.Close()
                                                End Using
                                            End Using
                                        End Using
                                        ' alarm1_master becomes False once the Using block
                                        ' finishes without an exception, even when no boards row
                                        ' matched and nothing was updated.
                                        alarm1_master = False
                                    End If
                                Catch ex As Exception
                                    ' Errors show a message box unless disable_error_msgs is set.
                                    ' Either way, the state for this board is still reset below.
                                    If disable_error_msgs = False Then MsgBox("An error occurred: " & ex.ToString)

                                End Try
                                alarm1_state(rvc_data_aray(9)) = 0
                            End If
                        Case 25

                            ' The input 1 alarm runs under the same condition as the input 2
                            ' alarm: byte 9 matched no board, or the matched board has counts off.
                            If tempint = KP_BoardsDataSet.Boards.Count OrElse KP_BoardsDataSet.Boards.Rows(tempint)("counts") = False Then
                                access_message = input1_alarm

                                unit = ""
                                name = ""
                                code = ""
                                ' With send_alarm1 on, the alarm itself is not logged here, and
                                ' only its state and time are recorded.
                                If send_alarm1 = False Then
                                    msg_flg2 = 0
                                    msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                                    Beep()
                                End If
                                ' Only the first alarm from idle records the time and sets input1
                                ' in KP_Boards.mdb. Repeats while in state 1 change nothing.
                                ' Errors from the database update are swallowed, and alarm1_master
                                ' is then left unchanged.
                                If alarm1_state(rvc_data_aray(9)) = 0 Then
                                    alarm1_state(rvc_data_aray(9)) = 1
                                    alarm1_time(rvc_data_aray(9)) = Now
                                    Try

                                        ' Create connection and command object
                                        Dim connString As String = My.Settings.KP_BoardsConnectionString
                                        Dim strSQL As String = "SELECT * FROM boards WHERE board = ?;"
                                        Dim updateSQL As String = "UPDATE boards SET input1 = ? WHERE board = ?"

                                        ' Open connection and execute query
                                        Using conn As New Mono.Data.Sqlite.SqliteConnection(connString)

                                            conn.Open()

                                            Using comm As New Mono.Data.Sqlite.SqliteCommand(strSQL, conn)

                                                comm.Parameters.AddWithValue("@board", rvc_data_aray(9).ToString)

                                                Using Record As Mono.Data.Sqlite.SqliteDataReader = comm.ExecuteReader()
                                                    If Record.HasRows Then

                                                        Record.Read()
                                                        ' found row, update it
                                                        Using comm2 As New Mono.Data.Sqlite.SqliteCommand(updateSQL, conn)
                                                            comm2.Parameters.AddWithValue("@input1", True)
                                                            comm2.Parameters.AddWithValue("@board", rvc_data_aray(9).ToString)
                                                            comm2.ExecuteNonQuery()
                                                            comm2.ExecuteNonQuery()
                                                        End Using
                                                        BoardsTableAdapter.Fill(KP_BoardsDataSet.Boards)

                                                    End If

                                                    Record.Close()
                                                End Using
                                            End Using
                                        End Using
                                        alarm1_master = True
                                    Catch ex As Exception

                                    End Try
                                End If

                            End If

                        ' Not Armed has no testing block, so code_testing_result is not set for
                        ' it.
                        Case 26
                            access_message = "Not Armed"
                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Not Armed " + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            ElseIf all_events_send = True Then
                                Dim subject As String = Trim(name) + ", " + Trim(unit) + " Not Armed " + use_time
                                send_notification(Now, board_name, subject)
                            End If

                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then

                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If
                        Case 27
                            access_message = "PassBack, Denied"
                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " PassBack, Denied " + use_time

                                    send_notification(Now, board_name, subject)
                                End If

                            ElseIf all_events_send = True Then
                                ' This subject writes "Passback" in lower case, while the tracking
                                ' subject and the log message write "PassBack".
                                Dim subject As String = Trim(name) + ", " + Trim(unit) + " Passback, Denied " + use_time
                                send_notification(Now, board_name, subject)
                            End If

                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If

                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then

                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If
                        Case 28
                            access_message = "PassBack, Access"
                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " PassBack, Access " + use_time

                                    send_notification(Now, board_name, subject)
                                End If

                            ElseIf all_events_send = True Then
                                Dim subject As String = Trim(name) + ", " + Trim(unit) + " Passback, Access " + use_time
                                send_notification(Now, board_name, subject)
                            End If
                            ' GoTo L3 gives a PassBack access the same OnSite, count, masking,
                            ' testing and log handling as Access Granted, after the notification
                            ' sent above.
                            GoTo L3

                        ' This case counts input 1 like case 24 but has no alarm branch, so it
                        ' does nothing when counts is off.
                        Case 29
                            If tempint < KP_BoardsDataSet.Boards.Count AndAlso KP_BoardsDataSet.Boards.Rows(tempint)("counts") = True Then
                                KP_BoardsDataSet.Boards.Rows(tempint)("input1") = KP_BoardsDataSet.Boards.Rows(tempint)("input1") + 1
                                If KP_BoardsDataSet.Boards.Rows(tempint)("entryexit") = "Entry" Then
                                    If KP_BoardsDataSet.counts.Rows(0)("in1add") = True Then
                                        KP_BoardsDataSet.Boards.Rows(tempint)("f2") = KP_BoardsDataSet.Boards.Rows(tempint)("f2") + 1
                                        KP_BoardsDataSet.counts.Rows(0)("total1") = KP_BoardsDataSet.counts.Rows(0)("total1") + 1
                                        KP_BoardsDataSet.counts.Rows(0)("et1") = KP_BoardsDataSet.counts.Rows(0)("et1") + 1
                                    End If
                                    KP_BoardsDataSet.counts.Rows(0)("ei1") = KP_BoardsDataSet.counts.Rows(0)("ei1") + 1

                                ElseIf Microsoft.VisualBasic.Left$(KP_BoardsDataSet.Boards.Rows(tempint)("entryexit"), 4) = "Exit" Then
                                    If KP_BoardsDataSet.counts.Rows(0)("in1add") = True Then
                                        KP_BoardsDataSet.Boards.Rows(tempint)("f2") = KP_BoardsDataSet.Boards.Rows(tempint)("f2") + 1
                                        Dim tempint2 As Integer
                                        tempint2 = KP_BoardsDataSet.counts.Rows(0)("total1") - 1
                                        If tempint2 > 0 Then
                                            KP_BoardsDataSet.counts.Rows(0)("total1") = tempint2
                                        Else
                                            KP_BoardsDataSet.counts.Rows(0)("total1") = 0
                                        End If
                                        KP_BoardsDataSet.counts.Rows(0)("xt1") = KP_BoardsDataSet.counts.Rows(0)("xt1") + 1
                                    End If
                                    KP_BoardsDataSet.counts.Rows(0)("input1") = KP_BoardsDataSet.counts.Rows(0)("input1") + 1
                                    KP_BoardsDataSet.counts.Rows(0)("xi1") = KP_BoardsDataSet.counts.Rows(0)("xi1") + 1
                                End If
                                If full_sign_stat <> 2 Then
                                    sign_control()
                                End If
                                BoardsBindingSource.EndEdit()
                                CountsBindingSource.EndEdit()
                                BoardsTableAdapter.Update(KP_BoardsDataSet.Boards)
                                CountsTableAdapter.Update(KP_BoardsDataSet.counts)
                            End If
                        Case 30
                            ' These controller events are logged against SYS-MAN regardless of
                            ' byte 9.
                            board_name = "SYS-MAN"
                            access_message = "Re-Sync Codes - Automatic"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)

                        Case 31
                            access_message = "Payment Due, Denied"

                            'checks codes for tracking
                            If KeypadDataSet.codes.Select("code = '" & LTrim(code) & "' and track = 'true'").Length > 0 Then
                                My.Computer.Audio.Play(MachinePath("C:\garnonor\Ring10.wav"), AudioPlayMode.Background)
                                If send_tenant_tracking = True Or all_events_send = True Then
                                    Dim subject As String = "Tenant Tracking : Unit: " + Trim(unit) + " Name: " + Trim(name) + " Payment Due, Denied " + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            ElseIf all_events_send = True Then
                                Dim subject As String = Trim(name) + ", " + Trim(unit) + " Payment Due, Denied " + use_time

                                send_notification(Now, board_name, subject)
                            End If

                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If


                            If code_testing = True Then
                                code_testing_result = True
                                processingRemoteCode = False
                                sim_kp_top = name
                                sim_kp_bottom = access_message
                                access_message = "Testing: " + access_message
                            ElseIf processingRemoteCode = True Then
                                board_name = "Codice " + board_name
                            End If

                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then

                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If
                        Case 32
                            board_name = "SYS-MAN"
                            access_message = "AC Power Fail; On Battery"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            ' The AC state is kept both in ac_status1 and in the saved ac_stat
                            ' column. Case 33 clears both.
                            ac_status1 = True
                            log_DataSet.status.Rows(0)("ac_stat") = True
                            Me.Validate()
                            StatusBindingSource.EndEdit()
                            StatusTableAdapter.Update(log_DataSet.status)

                            If all_events_send = True Or online_offline_send = True Then
                                Dim subject As String = Trim(name) + ", " + Trim(unit) + " AC Fail, SysMan on Battery " + use_time

                                send_notification(Now, board_name, subject)
                            End If
                            Beep()


                        Case 33
                            board_name = "SYS-MAN"
                            access_message = "AC POWER OK"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            ac_status1 = False

                            log_DataSet.status.Rows(0)("ac_stat") = False

                            Me.Validate()
                            StatusBindingSource.EndEdit()
                            StatusTableAdapter.Update(log_DataSet.status)

                            If all_events_send = True Or online_offline_send = True Then
                                ' unit and name were just cleared, so the subject starts with a
                                ' comma. For example, an event at 5:07:09 PM gives ",  AC OK
                                ' 5:07:09 PM" with two spaces after the comma.
                                Dim subject As String = Trim(name) + ", " + Trim(unit) + " AC OK " + use_time

                                send_notification(Now, board_name, subject)
                            End If

                        ' Cases 34 to 37 only log a fixed message under the controller label. They
                        ' send no notification and change no status.
                        Case 34
                            board_name = "SYS-MAN"
                            access_message = "AirLink Data Updated"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                        Case 35
                            board_name = "SYS-MAN"
                            access_message = "AirLink Data Failed"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                        Case 36
                            board_name = "SYS-MAN"
                            access_message = "AirLink Reset"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                        Case 37
                            board_name = "SYS-MAN"
                            access_message = "SYSMAN Reset by User"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                        Case 38
                            ' Egress is only logged. It causes no on-site or count change and no
                            ' notification.
                            access_message = "Egress"

                            If (GarnoNorSettingsDataSet.Settings.Rows(0)("show codes") = False) Then
                                code = "* * * *"
                            End If
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            If beep_with_access = True Then
                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)
                            End If
                        Case 39
                            access_message = "Invalid Attempt 4"

                            unit = ""
                            name = ""

                            If code <> "00000000" Then
                                msg_flg2 = 0
                                msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)

                                NotifyIcon.ShowBalloonTip(5000, access_message + " : " + Trim(name) + ", " + Trim(unit), board_name + " : " + use_time, ToolTipIcon.Info)

                                ' The notification depends on all_events_send or
                                ' invalid_code_atempts_lockout_send, and its subject carries the
                                ' time but not the code.
                                If all_events_send = True Or invalid_code_atempts_lockout_send = True Then
                                    Dim subject As String = " Invalid Attempt 4 " + use_time

                                    send_notification(Now, board_name, subject)
                                End If
                            End If
                            ' The beep sounds for every fourth-attempt message, including one
                            ' whose code skipped the log above.
                            Beep()
                        Case 40
                            ' A success is logged only when a failure was recorded before
                            ' (bat_status1), so routine passing tests leave no entry.
                            If bat_status1 Then
                                board_name = "SYS-MAN"
                                access_message = "Battery Test Succeeded"

                                unit = ""
                                name = ""
                                code = ""
                                msg_flg2 = 0
                                msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)


                                log_DataSet.status.Rows(0)("Bat_stat") = False


                                Me.Validate()
                                StatusBindingSource.EndEdit()
                                StatusTableAdapter.Update(log_DataSet.status)

                                bat_status1 = False
                            End If

                        Case 41
                            board_name = "SYS-MAN"
                            access_message = "Battery Test Failed"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            Beep()
                            log_DataSet.status.Rows(0)("Bat_stat") = True

                            Me.Validate()
                            StatusBindingSource.EndEdit()
                            StatusTableAdapter.Update(log_DataSet.status)

                            ' With bat_status1 true, the next passing battery test in case 40 is
                            ' logged, clears Bat_stat in the status row, and resets bat_status1.
                            bat_status1 = True

                        Case 42
                            board_name = "SYS-MAN"
                            access_message = "Flash SM Suceeded"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            ' A successful flash clears flashing_sysman and turns commTimer back
                            ' on.
                            flashing_sysman = False

                            ' Cases 44 to 47 each turn commTimer off. This case turns it back on
                            ' directly, so it runs even if a download is in progress.
                            commTimer.Enabled = True
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)

                        Case 43
                            board_name = "SYS-MAN"
                            access_message = "Flash SM Failed"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            ' A failed flash goes back through the setup dialog's
                            ' update_btn_Click.
                            setup_Dialog1.update_btn_Click(Me, Nothing)

                        Case 44
                            board_name = "SYS-MAN"
                            access_message = "BIN File uploaded"

                            unit = ""
                            name = ""
                            code = ""
                            ' The commTimer step after the Select turns the timer back on unless
                            ' downloading is true. Outside a download, this stop therefore lasts
                            ' only until the end of this message.
                            commTimer.Enabled = False
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                        Case 45
                            board_name = "SYS-MAN"
                            access_message = "Begin Flashing"

                            unit = ""
                            name = ""
                            code = ""
                            commTimer.Enabled = False
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                        Case 46
                            board_name = "SYS-MAN"
                            access_message = "Flashing Complete"

                            unit = ""
                            name = ""
                            code = ""
                            commTimer.Enabled = False
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                        Case 47
                            board_name = "SYS-MAN"
                            access_message = "Begin verifing"

                            unit = ""
                            name = ""
                            code = ""
                            commTimer.Enabled = False
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)

                        ' Status bytes 128-255 carry a reading equal to the value minus 128. For
                        ' example, 198 is logged as "70, Great<70-100>Bad".
                        Case &H80 To &HFF
                            access_message = (rvc_data_aray(10) - 128) & ", Great<70-100>Bad"

                            unit = ""
                            name = "AirLink Test"
                            code = ""
                            Beep()
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                        ' Status values not handled above, 17 to 19 and 48 to 127, log "Unknown
                        ' Message" and beep. They send no notification.
                        Case Else
                            access_message = "Unknown Message"

                            unit = ""
                            name = ""
                            code = ""
                            msg_flg2 = 0
                            msglog(use_date, sday, use_time, Trim(unit), Trim(name), code, board_name, access_message)
                            Beep()


                    End Select
                    ' The event answered the code for a gate that the poll sent, if any; a
                    ' Codice request's answer goes back to Codice.
                    If processingRemoteCode And server_running And InStr(board_name, "Codice ") = 1 Then codice_keypad_answer(Trim(unit), Trim(name), code, board_name, access_message)
                    ' processingRemoteCode is cleared after every event, whether or not an answer
                    ' was sent back.
                    processingRemoteCode = False
                    ' After any event, the poll timer restarts at dl_speed.
                    comm_poll_Timer.Enabled = False
                    comm_poll_Timer.Interval = dl_speed
                    comm_poll_Timer.Enabled = True

                ' This is the reply to a code download step. RTS is raised, and DL_mode is cleared
                ' so the retry block above stops re-sending the request. rowi_g and
                ' num_of_records_g are not reset in this case.
                Case &HC3
                    comm.RtsEnable = True
                    downloading = True
                    DL_mode = 0
                    rx_resend_count = 0
                    tx_resend_count = 0
                    ' Turning downloading_Timer off and on restarts its countdown at each download
                    ' step. Every download case does this, so the timer measures the gap between
                    ' steps.
                    downloading_Timer.Enabled = False


                    downloading_Timer.Enabled = True
                    STAT_lab2 = "Sending Codes"
                    msg_flg2 = 0
                    ' This entry and the "Sending Codes" status are written on every &HC3 reply,
                    ' not only the first one of a download.
                    msglog("", "", "", "", "", "", "GarnoNor", "Sending Codes")

                    ' The empty loop is a busy wait. Its length depends on sysman_comm_type_delay
                    ' and on CPU speed, and the form does not repaint meanwhile.
                    For myxc = 1 To sysman_comm_type_delay
                    Next

                    ' When every record has been sent, &HC6 is queued for the next poll tick.
                    ' Otherwise dl_data sends the next record and the handler returns early.
                    If rowi_g = num_of_records_g Then

                        command_byte = &HC6
                        comm_poll_Timer.Enabled = False
                        comm_poll_Timer.Interval = dl_speed

                        comm_poll_Timer.Enabled = True


                    Else

                        dl_data()
                        ' The Exit Sub below skips the shared commTimer step after the Select, so
                        ' the same check is made here first. Every step case that returns early
                        ' repeats it.
                        If downloading = False Then
                            commTimer.Enabled = True
                        End If

                        Exit Sub
                    End If

                ' This case steps like &HC3 but without raising RTS or clearing DL_mode. DoEvents
                ' lets pending UI and timer messages run before this handler continues. If &HC2 is
                ' pending from the retry block or from &HCB, only the poll timer is re-enabled so
                ' that command goes out next.
                Case &HC5
                    downloading = True
                    rx_resend_count = 0
                    tx_resend_count = 0
                    downloading_Timer.Enabled = False


                    downloading_Timer.Enabled = True

                    For myxc = 1 To sysman_comm_type_delay
                    Next
                    Application.DoEvents()
                    If rowi_g = num_of_records_g Then

                        command_byte = &HC6
                        comm_poll_Timer.Enabled = False
                        comm_poll_Timer.Interval = dl_speed

                        comm_poll_Timer.Enabled = True

                    ElseIf command_byte = &HC2 Then

                        ' Only the poll timer is re-enabled, at whatever interval it already has.
                        ' dl_data is not called, so the pending &HC2 goes out on the next tick.
                        comm_poll_Timer.Enabled = True

                        Exit Sub
                    Else
                        dl_data()

                        If downloading = False Then
                            commTimer.Enabled = True
                        End If

                        Exit Sub
                    End If


                ' End of the code download. RTS is dropped, and Download_required is cleared and
                ' saved before the history is written, so a failure in the history loop still
                ' leaves it cleared.
                Case &HE6

                    comm.RtsEnable = False

                    STAT_lab2 = "SYS-MAN On-Line"
                    msg_flg2 = 0
                    ' rowi_g is added to the text as a number. For example, 250 records sent gives
                    ' "Codes Downloaded 250".
                    msglog("", "", "", "", "", "", "GarnoNor", "Codes Downloaded " & rowi_g)
                    GarnoNorSettingsDataSet.Settings.Rows(0)("Download_required") = False
                    SettingsBindingSource.EndEdit()
                    SettingsTableAdapter.Update(GarnoNorSettingsDataSet.Settings)
                    'create download history records
                    For tempindx = 0 To KeypadDataSet.TempTZ.Count - 1
                        ' Each TempTZ row becomes a changes row with changecode "2", maxcnt "999"
                        ' and currentcnt "1". The TZtemp column is copied into tz, and the other
                        ' columns are copied under the same name.
                        Dim myrow As DataRow = KeypadDataSet.changes.NewRow()
                        myrow("changecode") = "2"
                        myrow("unit") = KeypadDataSet.TempTZ.Rows(tempindx)("unit")
                        myrow("code") = KeypadDataSet.TempTZ.Rows(tempindx)("code")
                        myrow("name") = KeypadDataSet.TempTZ.Rows(tempindx)("name")
                        myrow("status") = KeypadDataSet.TempTZ.Rows(tempindx)("status")
                        myrow("tz") = KeypadDataSet.TempTZ.Rows(tempindx)("TZtemp")
                        myrow("AccessZone") = KeypadDataSet.TempTZ.Rows(tempindx)("AccessZone")
                        myrow("expire") = KeypadDataSet.TempTZ.Rows(tempindx)("expire")
                        myrow("start") = KeypadDataSet.TempTZ.Rows(tempindx)("start")
                        myrow("maxcnt") = "999"
                        myrow("VIP") = KeypadDataSet.TempTZ.Rows(tempindx)("vip")
                        myrow("currentcnt") = "1"
                        KeypadDataSet.changes.AddchangesRow(myrow)


                    Next
                    ChangesBindingSource.EndEdit()
                    ' Update inserts the history rows and Fill then reloads changes from the
                    ' database. Row 0, which &HF5 acknowledges and deletes, is therefore taken
                    ' from the reloaded table.
                    ChangesTableAdapter.Update(KeypadDataSet.changes)
                    ChangesTableAdapter.Fill(KeypadDataSet.changes)
                    For myxc = 1 To sysman_comm_type_delay
                    Next
                    rx_resend_count = 0
                    tx_resend_count = 0
                    downloading_Timer.Enabled = False
                    downloading = False

                    comm_poll_Timer.Enabled = False
                    ' The poll timer goes back to poll_speed here because the download is over. It
                    ' was running at dl_speed during the steps.
                    comm_poll_Timer.Interval = poll_speed

                    comm_poll_Timer.Enabled = True
                    ' &HD6 is queued after both code and configuration downloads, and for a
                    ' Request Time message.
                    command_byte = &HD6
                    ' Each integration is signalled by touching the last write time of its marker
                    ' file in interface_dir. Missing files are never created, and names not listed
                    ' here get no signal.
                    Select Case mangment_interface_company
                        Case "SiteLink"
                            ' MachinePath is applied to each marker path, as it is to the sound
                            ' file. Most integrations share the update.dta marker. The others use
                            ' update.xml, update.txt, DMUCI, PTI.DAT, update.ralriro or
                            ' QSLink.FIL.
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.xml")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.xml"), Now)
                            End If
                        Case "Storage Commander"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "Space Control"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "LifeOS"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "DOMICO"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\DMUCI")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\DMUCI"), Now)
                            End If
                        Case "Self Storage Manager"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If

                        Case "SyraSoft"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "SyraSoft Cloud"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "RALRIRO"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "Yardi Genesis2"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "Yardi Store"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "Yardi Breeze"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.txt")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.txt"), Now)
                            End If
                        Case "WinSen"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.txt")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.txt"), Now)
                            End If
                        Case "Easy Storage Solutions"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.txt")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.txt"), Now)
                            End If
                        Case "StorEDGE"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "Stor Master"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\PTI.DAT")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\PTI.DAT"), Now)
                            End If
                        Case "TRACKUM"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "WebSelfStorage"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "Slave Site"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.ralriro")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.ralriro"), Now)
                            End If
                        Case "Easy Storage QS"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\QSLink.FIL")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\QSLink.FIL"), Now)
                            End If
                        Case "QuikStor Express"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\QSLink.FIL")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\QSLink.FIL"), Now)
                            End If
                        Case "Sitelink Desktop"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\QSLink.FIL")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\QSLink.FIL"), Now)
                            End If
                        Case "QuikStor Cloud"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "SWAMP"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "Hummingbird"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If
                        Case "Storage360"
                            If System.IO.File.Exists(MachinePath(interface_dir + "\update.dta")) Then
                                System.IO.File.SetLastWriteTime(MachinePath(interface_dir + "\update.dta"), Now)
                            End If

                    End Select
                    ' This Exit Sub skips the shared commTimer step after the Select. commTimer
                    ' keeps the state given by the restart at the top of the handler.
                    Exit Sub

                ' Start of a configuration download, which runs in this order. Boards go first
                ' through Boards_dl, and &HC9 steps them, queuing &HDA after the last board. &HDB
                ' starts the timezones, and &HDF steps them, queuing &HF0 at the end. &HF1 starts
                ' the access zones, and &HF3 steps them, queuing &HCA at the end. &HCB finishes.
                ' Each start case resets recordpos_g, rowi_g and num_of_records_g for its own
                ' table.
                Case &HC7
                    comm.RtsEnable = True
                    downloading = True
                    DL_mode = 0
                    rx_resend_count = 0
                    tx_resend_count = 0
                    ' Within the configuration download, the poll timer stays off while records
                    ' are being stepped. It is started again only where a table finishes and its
                    ' next command is queued, or when &HCB ends the sequence.
                    comm_poll_Timer.Enabled = False

                    downloading_Timer.Enabled = False


                    downloading_Timer.Enabled = True

                    recordpos_g = 0
                    ' num_of_records_g counts every board row, active or not.
                    num_of_records_g = KP_BoardsDataSet.Boards.Rows.Count
                    rowi_g = 0

                    STAT_lab2 = "Sending Configuration"
                    msg_flg2 = 0
                    msglog("", "", "", "", "", "", "GarnoNor", "Sending Configuration")

                    For myxc = 1 To sysman_comm_type_delay
                    Next

                    ' The first board record is sent here in reply to &HC7, and each later one is
                    ' sent from &HC9.
                    Call Boards_dl()

                    If downloading = False Then
                        commTimer.Enabled = True
                    End If

                    Exit Sub

                Case &HC9

                    downloading = True
                    rx_resend_count = 0
                    tx_resend_count = 0
                    downloading_Timer.Enabled = False

                    downloading_Timer.Enabled = True
                    For myxc = 1 To sysman_comm_type_delay
                    Next
                    If rowi_g = num_of_records_g Then

                        command_byte = &HDA
                        comm_poll_Timer.Enabled = False
                        comm_poll_Timer.Interval = dl_speed

                        comm_poll_Timer.Enabled = True


                    Else

                        Boards_dl()
                        If downloading = False Then
                            commTimer.Enabled = True
                        End If

                        Exit Sub
                    End If

                Case &HDB

                    downloading = True
                    rx_resend_count = 0
                    tx_resend_count = 0
                    comm_poll_Timer.Enabled = False
                    downloading_Timer.Enabled = False


                    downloading_Timer.Enabled = True

                    recordpos_g = 0
                    num_of_records_g = TZ_DataSet.timezones.Rows.Count
                    rowi_g = 0
                    For myxc = 1 To sysman_comm_type_delay
                    Next
                    Call tz_dl()

                    If downloading = False Then
                        commTimer.Enabled = True
                    End If

                    Exit Sub

                Case &HDF
                    downloading = True
                    rx_resend_count = 0
                    tx_resend_count = 0
                    downloading_Timer.Enabled = False


                    downloading_Timer.Enabled = True
                    For myxc = 1 To sysman_comm_type_delay
                    Next
                    If rowi_g = num_of_records_g Then

                        command_byte = &HF0
                        comm_poll_Timer.Enabled = False
                        comm_poll_Timer.Interval = dl_speed

                        comm_poll_Timer.Enabled = True


                    Else

                        Call tz_dl()

                        If downloading = False Then
                            commTimer.Enabled = True
                        End If

                        Exit Sub
                    End If

                Case &HF1

                    downloading = True
                    rx_resend_count = 0
                    tx_resend_count = 0
                    comm_poll_Timer.Enabled = False
                    downloading_Timer.Enabled = False

                    downloading_Timer.Enabled = True

                    recordpos_g = 0
                    num_of_records_g = KP_BoardsDataSet.KPZones.Rows.Count
                    rowi_g = 0

                    For myxc = 1 To sysman_comm_type_delay
                    Next
                    Call Az_dl()

                    If downloading = False Then
                        commTimer.Enabled = True
                    End If

                    Exit Sub

                Case &HF3
                    downloading = True
                    rx_resend_count = 0
                    tx_resend_count = 0
                    downloading_Timer.Enabled = False


                    downloading_Timer.Enabled = True
                    For myxc = 1 To sysman_comm_type_delay
                    Next

                    If rowi_g = num_of_records_g Then

                        command_byte = &HCA
                        comm_poll_Timer.Enabled = False
                        comm_poll_Timer.Interval = dl_speed

                        comm_poll_Timer.Enabled = True


                    Else

                        Call Az_dl()

                        If downloading = False Then
                            commTimer.Enabled = True
                        End If
                        Exit Sub
                    End If

                ' &HB9 calls sm_dl without the end-of-records check the other steps use.
                Case &HB9
                    downloading = True
                    rx_resend_count = 0
                    tx_resend_count = 0
                    downloading_Timer.Enabled = False


                    downloading_Timer.Enabled = True
                    For myxc = 1 To sysman_comm_type_delay
                    Next
                    Call sm_dl()

                    If downloading = False Then
                        commTimer.Enabled = True
                    End If

                    Exit Sub

                Case &HBD
                    ' A manual re-sync reply only resets the command and writes the log entry. It
                    ' changes neither the download state nor the resend counters.
                    command_byte = &HC0
                    msg_flg2 = 0
                    msglog("", "", "", "", "", "", "GarnoNor", "Re-Sync Codes - Manual")

                ' All keypad flags b1..b32 are cleared once configuration is done. With DL_ALL =
                ' 1, a code download follows: Download_required is saved as true and &HC2 is
                ' queued.
                Case &HCB
                    For myxc = 1 To sysman_comm_type_delay
                    Next
                    For i = 1 To 32
                        log_DataSet.status.Rows(0)("b" + i.ToString) = False
                    Next
                    Board_status1 = False
                    log_DataSet.status.Rows(0)("board_stat") = False
                    Me.Validate()
                    StatusBindingSource.EndEdit()
                    StatusTableAdapter.Update(log_DataSet.status)
                    If DL_ALL = 1 Then
                        comm.RtsEnable = False
                        ' reset_codes is set and saved as Download_required before &HC2 is queued,
                        ' so the pending code download is already recorded when the request goes
                        ' out.
                        reset_codes = True
                        GarnoNorSettingsDataSet.Settings.Rows(0)("Download_required") = reset_codes
                        SettingsBindingSource.EndEdit()
                        SettingsTableAdapter.Update(GarnoNorSettingsDataSet.Settings)
                        command_byte = &HC2
                        command_byte_holder = &HC2
                        ' Only the poll timer is enabled here. downloading is left as it was, and
                        ' the shared commTimer step after the Select does nothing while
                        ' downloading is true.
                        comm_poll_Timer.Enabled = True


                    Else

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

                        command_byte = &HD6

                    End If

                Case &HF5
                    rx_resend_count = 0
                    tx_resend_count = 0

                    msg_flg2 = 0
                    If disable_error_msgs = False Then
                        ' This entry reads unit, name and code from changes row 0. That row must
                        ' exist when disable_error_msgs is false, because the row count is checked
                        ' only after this call.
                        msglog("", "", "", KeypadDataSet.changes.Rows(0)("unit"), KeypadDataSet.changes.Rows(0)("name"), KeypadDataSet.changes.Rows(0)("code"), "SYS-MAN", "Update Acknowledged")
                    End If

                    ' The acknowledged change is always the first row. Deleting and saving it
                    ' moves the next change to row 0.
                    If KeypadDataSet.changes.Rows.Count > 0 Then
                        KeypadDataSet.changes.Rows(0).Delete()
                        ChangesBindingSource.EndEdit()
                        ChangesTableAdapter.Update(KeypadDataSet.changes)
                    End If
                    ' sending_update_flg is cleared after each acknowledgement, whether or not
                    ' more changes are waiting.
                    sending_update_flg = False

                    'Before leaving, see if more updates remain
                    If KeypadDataSet.changes.Rows.Count > 0 Then

                        comm_poll_Timer.Enabled = False
                        online = True
                        StatusLabel2.BackColor = System.Windows.Forms.Control.DefaultBackColor
                        ' db_udating_flg stays true while more changes wait and no download is
                        ' running. The poll timer then fires after 1 ms, so the next change goes
                        ' out almost at once.
                        db_udating_flg = True
                        If downloading = False Then
                            comm_poll_Timer.Enabled = False

                            comm_poll_Timer.Interval = 1
                            comm_poll_Timer.Enabled = True
                        Else
                            ' During a download, the remaining changes are reloaded and left for
                            ' later. db_udating_flg is cleared and polling returns to poll_speed.
                            ChangesTableAdapter.Fill(KeypadDataSet.changes)
                            db_udating_flg = False
                            comm_poll_Timer.Enabled = False

                            comm_poll_Timer.Interval = poll_speed
                            comm_poll_Timer.Enabled = True

                        End If
                        Exit Sub
                    Else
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
                        ' The on-line entry written after the last acknowledged change uses
                        ' msg_flg2 = 1, like the entry written when a resend request ends.
                        msglog("", "", "", "", STAT_lab3, "", "GarnoNor", "SYS-MAN On-Line")
                        comm_poll_Timer.Enabled = True
                        If downloading = False Then
                            commTimer.Enabled = True
                        End If
                    End If
                    Exit Sub


                Case &HCD
                    rx_resend_count = 0
                    tx_resend_count = 0

                    ' Bytes 4..37 of the message (34 bytes) are copied to
                    ' relay_stat_byte_array(0..33).
                    For mycount1 = 4 To 37
                        relay_stat_byte_array(mycount1 - 4) = rvc_data_aray(mycount1)

                    Next

                Case &HCF
                    rx_resend_count = 0
                    tx_resend_count = 0
                    command_byte = &HC0
                Case &HD1
                    ' The last packet is re-sent up to three times. When the controller asks a
                    ' fourth time, the download is dropped and polling resumes at poll_speed.
                    If tx_resend_count = 3 Then
                        downloading_Timer.Enabled = False
                        downloading = False
                        tx_resend_count = 0
                        If disable_error_msgs = False Then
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
                        If downloading = False Then
                            commTimer.Enabled = True
                        End If

                        Exit Sub
                    End If

                    ' tx_resend_count counts resends since it was last cleared. Poll replies and
                    ' download-step replies set it back to 0.
                    tx_resend_count = tx_resend_count + 1
                    downloading_Timer.Enabled = False


                    downloading_Timer.Enabled = True

                    STAT_lab2 = "SYS-MAN On-Line"
                    If (disable_error_msgs = False) Then
                        msg_flg2 = 0
                    Else
                        msg_flg2 = 1
                    End If

                    msglog("", "", "", "", "", "", "GarnoNor", "Re-sent Data Packet")
                    ' DoEvents lets pending window and timer messages run before the longer busy
                    ' wait and the resend.
                    System.Windows.Forms.Application.DoEvents()

                    ' This wait is ten times the usual busy wait.
                    For myxc = 1 To sysman_comm_type_delay * 10
                    Next
                    ' Only the first resend_data_ln bytes of tx_resend_buffer are re-sent. TCP
                    ' uses Client, while UDP and P2P both go through myClient to sysman_IP on
                    ' sysman_ipPORT.
                    Dim tdata(resend_data_ln - 1) As Byte

                    For xmyi = 0 To resend_data_ln - 1
                        tdata(xmyi) = tx_resend_buffer(xmyi)

                    Next
                    If IP_Protocol_Mode = "TCP" Then
                        Client.Send(tdata)
                    Else
                        myClient.Send(tdata, tdata.Length, sysman_IP, sysman_ipPORT)
                    End If

                Case &HD3
                    rx_resend_count = 0

                    msg_flg2 = 0
                    STAT_lab2 = "SYS-MAN On-Line"
                    msglog("", "", "", "", "", "", "SYS-MAN", "Request Download")
                    For myxc = 1 To sysman_comm_type_delay
                    Next

                    ' download_Click is invoked as if the user had pressed the button.
                    download_Click(Me, Nothing)

                    If downloading = False Then
                        commTimer.Enabled = True
                    End If

                    Exit Sub
                Case &HD5
                    rx_resend_count = 0
                    msg_flg2 = 0

                    STAT_lab2 = "SYS-MAN On-Line"
                    msglog("", "", "", "", "", "", "SYS-MAN", "Request Time")
                    online = True
                    StatusLabel2.BackColor = System.Windows.Forms.Control.DefaultBackColor
                    ' command_byte_holder is set along with command_byte so both hold &HD6 for the
                    ' next poll tick.
                    command_byte = &HD6
                    command_byte_holder = &HD6
                    For myxc = 1 To sysman_comm_type_delay
                    Next

                    If downloading = False Then
                        commTimer.Enabled = True
                    End If

                    Exit Sub

                Case &HE1
                    rx_resend_count = 0
                    command_byte = &HC0
                    STAT_lab2 = "EPROM Error"
                    If disable_error_msgs = False Then
                        Beep()
                        msg_flg2 = 0
                    Else
                        msg_flg2 = 1
                    End If
                    ' Unlike command and checksum errors, the EPROM error is always logged.
                    ' disable_error_msgs changes only the beep and msg_flg2.
                    msglog("", "", "", "", "", "", "SYS-MAN", "EPROM Error")

                Case &HC0
                    rx_resend_count = 0
                    command_byte = &HC0
                    STAT_lab2 = "Loopback Test Sucessful"
                    Beep()
                    msg_flg2 = 0
                    msglog("", "", "", "", "", "", "GarnoNor", "Loopback Test Sucessful")

                Case &HFB
                    rx_resend_count = 0
                    ' &HFC is queued as the next command, and a later &HFC reply puts the command
                    ' back to &HC0.
                    command_byte = &HFC
                    Rxd_data_flag = True
                    ' The dump is built by prepending, so Rxd_data ends up in byte order. The
                    ' first three bytes and the last five stay hex. The bytes in between print as
                    ' characters when they fall in 0x20..0x7E. For example, with Rcv_data_lenght =
                    ' 12, bytes 0-2 and 7-11 are hex and bytes 3-6 may be text. Rxd_data_flag
                    ' stays true while the dump is built.
                    For indx = Rcv_data_lenght To (Rcv_data_lenght - 4) Step -1
                        ' Each byte is added in front of the existing Rxd_data text, and this
                        ' handler does not clear Rxd_data before building the dump.
                        Rxd_data = Hex$(rvc_data_aray(indx - 1)) & " " & Rxd_data
                    Next indx
                    For indx = (Rcv_data_lenght - 5) To (Rcv_data_lenght - (Rcv_data_lenght - 4)) Step -1
                        If (rvc_data_aray(indx - 1) > &H1F And rvc_data_aray(indx - 1) < &H7F) Then
                            Rxd_data = Chr(rvc_data_aray(indx - 1)).ToString & " " & Rxd_data
                        Else
                            Rxd_data = Hex$(rvc_data_aray(indx - 1)) & " " & Rxd_data
                        End If
                    Next indx
                    For indx = (Rcv_data_lenght - (Rcv_data_lenght - 3)) To 1 Step -1
                        Rxd_data = Hex$(rvc_data_aray(indx - 1)) & " " & Rxd_data
                    Next indx
                    Rxd_data_flag = False
                    If downloading = False Then
                        commTimer.Enabled = True
                    End If

                    Exit Sub
                Case &HFC
                    rx_resend_count = 0
                    command_byte = &HC0

                Case &HFE
                    rx_resend_count = 0
                    ' &HFF is queued as the next command, and a later &HFF reply puts the command
                    ' back to &HC0.
                    command_byte = &HFF
                    Rxd_data_flag = True
                    ' This is the same dump with two trailing hex bytes. The text range runs from
                    ' byte 3 to byte Rcv_data_lenght - 4.
                    For indx = Rcv_data_lenght To (Rcv_data_lenght - 1) Step -1
                        Rxd_data = Hex$(rvc_data_aray(indx - 1)) & " " & Rxd_data
                    Next indx
                    For indx = (Rcv_data_lenght - 3) To (Rcv_data_lenght - (Rcv_data_lenght - 4)) Step -1
                        If (rvc_data_aray(indx - 1) > &H1F And rvc_data_aray(indx - 1) < &H7F) Then
                            Rxd_data = Chr(rvc_data_aray(indx - 1)).ToString & " " & Rxd_data
                        Else
                            Rxd_data = Hex$(rvc_data_aray(indx - 1)) & " " & Rxd_data
                        End If
                    Next indx
                    For indx = (Rcv_data_lenght - (Rcv_data_lenght - 3)) To 1 Step -1
                        Rxd_data = Hex$(rvc_data_aray(indx - 1)) & " " & Rxd_data
                    Next indx
                    Rxd_data_flag = False
                    If downloading = False Then
                        commTimer.Enabled = True
                    End If

                    Exit Sub
                Case &HFF
                    rx_resend_count = 0
                    command_byte = &HC0

                Case &H4C
                    ' This reply resets both command variables and both resend counters, as the
                    ' reconnection path does for the command.
                    command_byte = &HC0
                    command_byte_holder = &HC0
                    rx_resend_count = 0
                    tx_resend_count = 0

                Case Else
                    ' An unrecognised reply asks for a resend with &HD1, up to three times. The
                    ' fourth one in a row, with no recognised reply in between, drops any download
                    ' and resumes polling at poll_speed.
                    If rx_resend_count = 3 Then
                        downloading_Timer.Enabled = False
                        downloading = False
                        STAT_lab2 = "SYS-MAN RX-Comm Problem"
                        If disable_error_msgs = False Then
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
                        If downloading = False Then
                            commTimer.Enabled = True
                        End If

                        Exit Sub
                    End If

                    command_byte = &HD1
                    STAT_lab2 = "Unknown Command"
                    If disable_error_msgs = False Then
                        msg_flg2 = 0
                        Beep()
                    Else
                        msg_flg2 = 1
                    End If
                    msglog("", "", "", "", "", "", "SYS-MAN", "Unknown Command")


                    rx_resend_count = rx_resend_count + 1

            End Select
            ' Every case that falls through reaches this step. Outside a download, commTimer is
            ' running again when the next message arrives.
            If downloading = False Then
                commTimer.Enabled = True
            End If

        Catch ex As Exception
            ' This status text is set for any exception in the handler, including an invalid date
            ' in an event, a missing sound file in a case without its own Try, and a failed
            ' database save.
            STAT_lab2 = "KPC Receive Error, Check CLK Bat"
            If disable_error_msgs = False Then
                Beep()
                msg_flg2 = 0
            Else
                msg_flg2 = 1
            End If
            msglog("", "", "", "", "", "", "GarnoNor", "KPC Receive Error")

            ' Any exception drops the message in progress. message_comming is reset, unread serial
            ' input is discarded if the port is open, and rvc_data_aray is replaced by a zeroed
            ' 257-byte array (upper bound 256).
            message_comming = 0
            If comm.IsOpen = True Then
                comm.DiscardInBuffer()
            End If
            rvc_data_aray = New Byte(256) {}
        End Try


    End Sub

End Class
