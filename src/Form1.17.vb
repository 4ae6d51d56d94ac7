Imports System.IO
Imports Mono.Data.Sqlite
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Net.Mail
Imports EASendMail
Imports System.Drawing.Printing
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataGridView
Imports System.Web.Services

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Timer handler: takes at most one remote request per tick. It either builds a relay
    ''' command for the boards or passes a keypad code on through remoteCode. In codice2 mode it
    ''' can also search, add, delete or edit local codes and write a reply row to the _response
    ''' table.
    ''' </summary>
    Private Sub sqlqueryTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sqlQueryTimer.Tick
        ' codiceactive is held as text, and "0" turns all Codice polling off.
        If codiceactive = "0" Then Exit Sub
        ' codice2 chooses between reading the request table directly here and the
        ' ProcessCodiceDatabaseRequest path in the Else branch.
        If Not codice2 Then 'Standard Codice
            ' Every exception in the standard path that no inner Try catches ends up in this
            ' block's Catch. That includes a failing DELETE, a failing Boards row lookup and a
            ' failing status update. The tick then ends after one optional 'section 4' entry, and
            ' rCode and rGate keep whatever was last assigned to them.
            Try
                ' i walks the relay slots and the g status columns, and y walks the Boards rows by
                ' position. Each For statement resets its own variable, so no value carries from
                ' one loop into the next.
                Dim i As Integer
                Dim y As Integer
                ' Polling waits while a download is in progress or the site is offline.
                If Not downloading And online Then
                    ' A server_running of 0 resets the Codice link instead of polling.
                    If server_running = 0 Then
                        ' The tick ends straight after codice_reset, so no SELECT is tried while
                        ' server_running is 0. The query is reached only on a tick that finds
                        ' server_running nonzero.
                        codice_reset()
                        Exit Sub
                    End If
                    ' Only the oldest request, the one with the lowest MyIndex, is taken on
                    ' each tick. Others wait for later ticks.
                    strQuery = "Select " & codiceTable & "_request.code, " & codiceTable & "_request.gate, " & codiceTable & "_request.site FROM  " & codiceTable & "_request ORDER BY MyIndex ASC LIMIT 1;"
                    ' The table name is codiceTable joined to the _request suffix, so a
                    ' codiceTable of site1 reads site1_request. The command is only bound to dbCon
                    ' when it is created here. Opening dbCon afterwards is therefore enough for
                    ' the ExecuteReader below to run on it.
                    sqlCmd = New MySqlCommand(strQuery, dbCon)
                    Try
                        ' dbCon stays open only within one tick. It is reopened here when
                        ' closed, and only after ping_site answers.
                        If dbCon.State = ConnectionState.Closed Then
                            ' The connection is opened only when the ping to ping_site returns
                            ' True. A ping that throws instead of returning False lands in the
                            ' Catch below and is counted there, and so does a failing Open.
                            If My.Computer.Network.Ping(ping_site) Then
                                dbCon.Open()
                                ' Resetting the counter after a successful open means only
                                ' consecutive failures count toward the retry entry. One good tick
                                ' between two bad ones starts the count again.
                                codice_connection_ctr = 0
                            Else
                                ' Failed pings are counted. Every second consecutive failure
                                ' writes one "Codice Network Retrying" entry and restarts the
                                ' count, and the tick ends either way.
                                codice_connection_ctr += 1
                                ' Worked run: the first failed ping sets the counter to 1 and logs
                                ' nothing. The second sets it to 2, writes the entry and drops it
                                ' back to 0. The third starts again at 1. So one retry entry is
                                ' written for every two failing ticks in a row.
                                If codice_connection_ctr = 2 Then
                                    codice_connection_ctr = 0
                                    ' msg_flg2 is set before each msglog call: 0 before
                                    ' routine entries and 2 before error entries.
                                    msg_flg2 = 0
                                    msglog("", "", "", "", "", "", "GarnoNor", "Codice Network Retrying")
                                End If
                                ' Leaving here drops the command built above without running it;
                                ' the next tick builds a fresh one.
                                Exit Sub
                            End If
                        End If
                    Catch ex As Exception
                        ' An exception while opening counts toward the same retry counter. On
                        ' every second failure codice_reset is also called.
                        codice_connection_ctr += 1
                        If codice_connection_ctr = 2 Then
                            codice_connection_ctr = 0
                            msg_flg2 = 0
                            msglog("", "", "", "", "", "", "Codice", "Codice Network Retrying")
                            codice_reset()
                        End If
                        ' disable_error_msgs silences only the per-failure 'section 1' entry. The
                        ' retry entry and the codice_reset call above happen whether or not it is
                        ' set.
                        If Not disable_error_msgs Then
                            msg_flg2 = 2
                            msglog("", "", "", "", "", "", "Codice", "SQL Query Timer section 1")
                        End If
                        ' The tick ends with dbCon in whatever state the failed open left it. The
                        ' next tick checks that state again before deciding whether to ping.
                        Exit Sub
                    End Try

                    Try
                        ' ExecuteReader runs the SELECT and leaves the reader before the first
                        ' row. A failure here ends the tick without touching dbCon. The next tick
                        ' pings and reopens only if dbCon then reports Closed.
                        sqlDR = sqlCmd.ExecuteReader()
                    Catch ex As Exception
                        If Not disable_error_msgs Then
                            msg_flg2 = 2
                            msglog("", "", "", "", "", "", "Codice", "SQL Query Timer section 2")
                        End If
                        Exit Sub
                    End Try
                    ' Read returns False when the request table is empty. That sends the tick to
                    ' the Else branch, which only releases the reader and the connection.
                    If (sqlDR.Read()) Then
                        ' Check for Incoming Code
                        Try
                            ' The values are read by column name into the shared rCode and rGate
                            ' fields. If a column is missing or its value cannot be assigned, the
                            ' Catch closes the reader and exits before the DELETE. The same row
                            ' then stays at the head of the table and is read again on the next
                            ' tick.
                            rCode = sqlDR.Item("code")
                            rGate = sqlDR.Item("gate")
                        Catch ex As Exception
                            If Not disable_error_msgs Then
                                msg_flg2 = 2
                                msglog("", "", "", "", "", "", "Codice", "SQL Query Timer section 3")
                            End If
                            ' Closing the reader matters here because dbCon is left open. A reader
                            ' still open on it would make the next tick's ExecuteReader fail with
                            ' a second reader on one connection.
                            sqlDR.Close()
                            Exit Sub
                        End Try
                        ' The reader must be closed before the DELETE below runs on the same
                        ' dbCon, because a MySqlConnection allows only one open reader at a
                        ' time.
                        If Not (sqlDR Is Nothing) Then
                            If Not sqlDR.IsClosed Then
                                Try
                                    ' Any exception from Close is swallowed so the DELETE below
                                    ' still gets its turn.
                                    sqlDR.Close()
                                Catch ex As Exception
                                End Try
                            End If
                        End If

                        ' Delete Code Once Downloaded
                        strQuery = "DELETE FROM " & codiceTable & "_request ORDER BY MyIndex ASC LIMIT 1 ;"
                        ' The DELETE uses the same ORDER BY MyIndex LIMIT 1 as the SELECT, so
                        ' it removes the row just read as long as no row with a lower MyIndex
                        ' has appeared in between. The request is removed before any relay
                        ' command is built, so a failure further on does not cause it to be
                        ' read again.
                        sqlCmd = New MySqlCommand(strQuery, dbCon)
                        ' ExecuteReader runs the DELETE too and returns a reader with no rows.
                        ' That reader is closed straight after so dbCon can be closed. If the
                        ' DELETE throws, the outer Catch ends the tick and the row stays in place,
                        ' so the same request is read again later.
                        sqlDR = sqlCmd.ExecuteReader()
                        If Not (sqlDR Is Nothing) Then
                            If Not sqlDR.IsClosed Then
                                Try
                                    sqlDR.Close()
                                Catch ex As Exception
                                End Try
                            End If
                        End If
                        ' dbCon is closed after each handled request, so the next tick goes
                        ' through the ping-and-open step again.
                        If Not (dbCon Is Nothing) Then
                            If Not (dbCon.State = ConnectionState.Closed) Then
                                Try
                                    ' From here on the request exists only as the values in rCode
                                    ' and rGate. The standard path does not touch the request
                                    ' table again for it.
                                    dbCon.Close()

                                Catch ex As Exception
                                End Try
                            End If
                        End If

                        ' Only A, B and C are gate commands here. Any other value is taken as
                        ' a keypad code and handed on through remoteCode.
                        If rCode = "A" Or rCode = "B" Or rCode = "C" Then
                            ' Every board slot from 1 to 32 starts at 255, and slots for board
                            ' numbers not listed in Boards keep that value. A listed board
                            ' gets the command byte if it is the target, or 221 if not.
                            For i = 1 To 32
                                ' Worked case: Boards rows with Board 1, 2 and 3, rGate 2 and
                                ' rCode A give slot 1 = 221, slot 2 = 210 and slot 3 = 221. Slots
                                ' 4 to 32 stay 255, and slots 33 and 34 become 13. Because every
                                ' gate command resets slots 1 to 32, nothing from an earlier
                                ' command leaks into this one.
                                relay_command_byte_array(i) = 255
                            Next
                            ' msg_flg2 is cleared once before the loop, so every log entry the
                            ' gate commands write below is a routine entry.
                            msg_flg2 = 0
                            ' The bound comes from BoardsBindingSource but the rows are read
                            ' from KP_BoardsDataSet.Boards, so both must list the same rows in
                            ' the same order.
                            For y = 0 To BoardsBindingSource.Count - 1
                                ' The comparison is late-bound against the Board column value.
                                ' Every Boards row is visited, so two rows with the same Board
                                ' both take the command and each writes its own log entry.
                                If rGate = Me.KP_BoardsDataSet.Boards.Rows(y)("Board") Then
                                    Select Case rCode
                                        Case "C"
                                            ' Val turns the Board text into the array index, so
                                            ' Board values must be numbers within the bounds of
                                            ' relay_command_byte_array. Non-numeric text gives
                                            ' index 0.
                                            relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(y)("Board"))) = 238 'EE '1110
                                            ' The board is named in the log by its Name column
                                            ' followed by the fixed text ' Relay 1'. The relay
                                            ' number in that text does not change with the board.
                                            msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(y)("Name") + " Relay 1", "Codice Cmd - Normal")
                                            ' The status column is chosen by row position, not
                                            ' by board number: g1 for the first Boards row, g2
                                            ' for the second. CByte limits this to 255 rows
                                            ' before it throws OverflowException.
                                            log_DataSet.status.Rows(0)("g" & CByte(y + 1).ToString) = False
                                            ' gate_stat becomes True as soon as any of g1 to g32
                                            ' is True. It is cleared only when the loop reaches
                                            ' g32 without finding one, so status row 0 must have
                                            ' all 32 columns.
                                            For i = 1 To 32
                                                ' Worked case: g2 and g5 are True and a C command
                                                ' targets the second Boards row. g2 is cleared
                                                ' above, the loop stops at i = 5 and gate_stat stays
                                                ' True. If g5 were also False with nothing else set,
                                                ' the loop would run to i = 32 and gate_stat would
                                                ' become False.
                                                If log_DataSet.status.Rows(0)("g" & i.ToString) = True Then
                                                    gate_status1 = True
                                                    log_DataSet.status.Rows(0)("gate_stat") = True
                                                    Exit For
                                                End If
                                                If i = 32 Then
                                                    gate_status1 = False
                                                    log_DataSet.status.Rows(0)("gate_stat") = False
                                                End If
                                            Next
                                            ' Validate and EndEdit push any pending bound edits
                                            ' into the status table before Update writes it
                                            ' back.
                                            Me.Validate()
                                            Me.StatusBindingSource.EndEdit()
                                            ' Update writes only the status table. The relay bytes
                                            ' are not stored by this handler and exist only in
                                            ' relay_command_byte_array.
                                            Me.StatusTableAdapter.Update(log_DataSet.status)
                                        Case "A"
                                            ' Open sets 210 and leaves the g columns and gate_stat
                                            ' untouched. An open therefore does not clear a hold
                                            ' recorded earlier; in this handler only C clears a g
                                            ' column.
                                            relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(y)("Board"))) = 210 'D2 '1101
                                            msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(y)("Name") + " Relay 1", "Codice Cmd - Open")
                                        Case "B"
                                            ' Hold sets 211, and the lines below then mark this
                                            ' board's g column and gate_stat before saving the
                                            ' status table.
                                            relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(y)("Board"))) = 211 'D3 '1101
                                            msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(y)("Name") + " Relay 1", "Codice Cmd - Hold")
                                            log_DataSet.status.Rows(0)("g" & CByte(y + 1).ToString) = True
                                            ' A hold sets the flags directly, since one held
                                            ' gate is enough to make gate_stat True.
                                            gate_status1 = True
                                            log_DataSet.status.Rows(0)("gate_stat") = True
                                            Me.Validate()
                                            Me.StatusBindingSource.EndEdit()
                                            Me.StatusTableAdapter.Update(log_DataSet.status)
                                    End Select
                                Else
                                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(y)("Board"))) = 221 'DD '1101
                                End If
                            Next
                            ' Relays 33 and 34 are not boards. They are addressed by rGate 33
                            ' and 34 and named by sm_r1_name and sm_r2_name in Settings, and
                            ' whichever is not targeted gets 13.
                            If rGate = 33 Then
                                ' Relay 33 is handled after the Boards loop. If a Boards row also
                                ' had Board 33, the loop's value would be replaced here by 14, 2,
                                ' 3 or 13. Only A, B and C enter this branch, so every rGate of 33
                                ' that gets here matches one of the three Cases.
                                Select Case rCode
                                    Case "C"
                                        ' Normal for the relay at slot 33 is 14, a different byte
                                        ' from the 238 used for a board's normal.
                                        relay_command_byte_array(33) = 14 '0E '1110
                                        msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r1_name"), "Codice Cmd - Normal")
                                    Case "A"
                                        relay_command_byte_array(33) = 2 '02 '1101
                                        msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r1_name"), "Codice Cmd - Open")
                                    Case "B"
                                        relay_command_byte_array(33) = 3 '03 '1101
                                        msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r1_name"), "Codice Cmd - Hold")
                                End Select
                            Else
                                ' Every gate command in the standard path writes slot 33 one way
                                ' or the other, so it never keeps a value from an earlier command.
                                relay_command_byte_array(33) = 13 '0D '1101
                            End If
                            ' Relay 34 follows the same scheme as relay 33, with sm_r2_name as its
                            ' name in the log.
                            If rGate = 34 Then
                                Select Case rCode
                                    Case "C"
                                        relay_command_byte_array(34) = 14 '0E '1110
                                        msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r2_name"), "Codice Cmd - Normal")
                                    Case "A"
                                        relay_command_byte_array(34) = 2 '02 '1101
                                        msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r2_name"), "Codice Cmd - Open")
                                    Case "B"
                                        relay_command_byte_array(34) = 3 '03 '1101
                                        msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r2_name"), "Codice Cmd - Hold")
                                End Select
                            Else
                                relay_command_byte_array(34) = 13 '0D '1101
                            End If
                            ' command_byte is set only after all 34 slots have their value, so
                            ' the array is complete once command_byte changes.
                            command_byte = &HCE 'CE '1110
                        Else
                            ' remoteCode is raised before rCode and rGate are padded. The padded
                            ' values below are what the two shared fields hold when the tick ends.
                            remoteCode = True
                            ' Codes are left-padded with X to ten characters: "1234" becomes
                            ' "XXXXXX1234", and an empty code becomes ten X. Longer codes
                            ' match no case and stay as they are.
                            Select Case Len(rCode)
                                Case 0
                                    rCode = "XXXXXXXXXX"
                                Case 1
                                    rCode = "XXXXXXXXX" & rCode
                                Case 2
                                    rCode = "XXXXXXXX" & rCode
                                Case 3
                                    rCode = "XXXXXXX" & rCode
                                Case 4
                                    rCode = "XXXXXX" & rCode
                                Case 5
                                    rCode = "XXXXX" & rCode
                                Case 6
                                    rCode = "XXXX" & rCode
                                Case 7
                                    rCode = "XXX" & rCode
                                Case 8
                                    rCode = "XX" & rCode
                                Case 9
                                    rCode = "X" & rCode
                                Case 10
                                    rCode = rCode
                            End Select
                            ' The gate is padded the same way to two characters, so "5"
                            ' becomes "X5" and an empty gate becomes "XX".
                            Select Case Len(rGate)
                                Case 0
                                    rGate = "XX"
                                Case 1
                                    rGate = "X" & rGate
                                Case 2
                                    rGate = rGate
                            End Select
                        End If
                    Else
                        ' With no pending request, the reader and connection are released
                        ' until the next tick.
                        If Not (sqlDR Is Nothing) Then
                            ' Here the reader and dbCon are also disposed. The path that handled a
                            ' request only closes them.
                            If Not sqlDR.IsClosed Then
                                Try
                                    sqlDR.Close()
                                    sqlDR.Dispose()
                                Catch ex As Exception
                                End Try
                            End If
                        End If
                        If Not (dbCon Is Nothing) Then
                            If Not (dbCon.State = ConnectionState.Closed) Then
                                Try
                                    dbCon.Close()
                                    dbCon.Dispose()
                                Catch ex As Exception
                                End Try
                            End If
                        End If

                    End If

                End If
            Catch ex As Exception
                ' This Catch leaves dbCon and sqlDR as they were; it writes only the log entry.
                If Not disable_error_msgs Then
                    msg_flg2 = 2
                    msglog("", "", "", "", "", "", "Codice", "SQL Query Timer section 4")
                End If
            End Try
        Else
            ' In this mode the outer Try covers the gate commands, the replies, the enable step
            ' and the board check. Anything not caught inside ends in the 'section 9' handler at
            ' the bottom, which shows a message box as well as logging.
            Try
                Dim i As Integer
                ' y is the Boards row position. It chooses both the row read for the relay slot
                ' and the g column name written for hold and normal.
                Dim y As Integer
                ' Unlike the standard path, this one checks only downloading, not online.
                If Not downloading Then
                    ' Everything below reads rCode, rGate, rUnit, rName, rStatus, rTZ, rAZ,
                    ' rVip, rExpo, rOldCode, rOldUnit and ruser. These must hold the current
                    ' request whenever this returns True.
                    If ProcessCodiceDatabaseRequest(codiceTable) Then

                        ' This mode adds D to G to the gate commands. They are matched before
                        ' the S, Add, Delete, Edit and 0 requests below, so a keypad code
                        ' equal to one of these letters is never processed as a code.
                        If (rCode = "A" Or rCode = "B" Or rCode = "C" Or rCode = "D" Or rCode = "E" Or rCode = "F" Or rCode = "G") Then
                            ' As in the standard path, slots 1 to 32 start at 255 for every gate
                            ' letter. That includes F and G, which write no board byte of their
                            ' own.
                            For i = 1 To 32
                                relay_command_byte_array(i) = 255
                            Next
                            msg_flg2 = 0
                            ' Worked case for F: Boards rows with Board 1, 2 and 3 and rGate 2
                            ' give slot 1 = 221, slot 2 = 255 and slot 3 = 221. The download
                            ' starts once, for the matching row. With no matching row it does not
                            ' start at all.
                            For y = 0 To BoardsBindingSource.Count - 1
                                If rGate = Me.KP_BoardsDataSet.Boards.Rows(y)("Board") Then
                                    Select Case rCode
                                        Case "C"
                                            relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(y)("Board"))) = 238 'EE '1110
                                            ' The log calls in this mode pass ruser as an extra
                                            ' argument. The standard path passes an empty string
                                            ' in that position.
                                            msglog("", "", "", "", ruser, "", Me.KP_BoardsDataSet.Boards.Rows(y)("Name") + " Relay 1", "Codice Cmd - Normal")
                                            log_DataSet.status.Rows(0)("g" & CByte(y + 1).ToString) = False
                                            For i = 1 To 32
                                                If log_DataSet.status.Rows(0)("g" & i.ToString) = True Then
                                                    gate_status1 = True
                                                    log_DataSet.status.Rows(0)("gate_stat") = True
                                                    Exit For
                                                End If
                                                If i = 32 Then
                                                    gate_status1 = False
                                                    log_DataSet.status.Rows(0)("gate_stat") = False
                                                End If
                                            Next
                                            Me.Validate()
                                            Me.StatusBindingSource.EndEdit()
                                            ' The status table is written once for every matching
                                            ' Boards row. A second row with the same Board repeats
                                            ' the same update.
                                            Me.StatusTableAdapter.Update(log_DataSet.status)
                                        Case "A"
                                            ' A logs 'Open' and changes no status column, the same
                                            ' as in the standard path.
                                            relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(y)("Board"))) = 210 'D2 '1101
                                            msglog("", "", "", "", ruser, "", Me.KP_BoardsDataSet.Boards.Rows(y)("Name") + " Relay 1", "Codice Cmd - Open")
                                        Case "B"
                                            relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(y)("Board"))) = 211 'D3 '1101
                                            msglog("", "", "", "", ruser, "", Me.KP_BoardsDataSet.Boards.Rows(y)("Name") + " Relay 1", "Codice Cmd - Hold")
                                            log_DataSet.status.Rows(0)("g" & CByte(y + 1).ToString) = True
                                            gate_status1 = True
                                            log_DataSet.status.Rows(0)("gate_stat") = True
                                            Me.Validate()
                                            Me.StatusBindingSource.EndEdit()
                                            Me.StatusTableAdapter.Update(log_DataSet.status)
                                        ' D and E set board-specific bytes in place of the
                                        ' open, hold or normal ones. Relays 33 and 34 have no
                                        ' case for D to G.
                                        Case "D"
                                            ' D writes 212 to the target slot and logs 'Timers
                                            ' Off'. Like A, it leaves the g columns and gate_stat
                                            ' as they are.
                                            relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(y)("Board"))) = 212 '212
                                            msglog("", "", "", "", ruser, "", Me.KP_BoardsDataSet.Boards.Rows(y)("Name") + " Relay 1", "Codice Cmd - Timers Off")
                                        Case "E"
                                            ' E writes 213 and logs 'Area Closed', with no status
                                            ' change.
                                            relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(y)("Board"))) = 213 '213
                                            msglog("", "", "", "", ruser, "", Me.KP_BoardsDataSet.Boards.Rows(y)("Name") + " Relay 1", "Codice Cmd - Area Closed")
                                        ' F and G set no relay byte, so the target board keeps
                                        ' 255. They run once for each Boards row whose Board
                                        ' equals rGate.
                                        Case "F"
                                            ' F logs with a fixed source text instead of the board
                                            ' name. The target slot keeps the 255 set at the top
                                            ' of the loop.
                                            msglog("", "", "", "", ruser, "", "Codice", "Codice Cmd - Download All")
                                            ' Runs the Download All button handler of
                                            ' setup_Dialog1 directly, with no event arguments.
                                            setup_Dialog1.DL_all_btn_Click(Me, Nothing)
                                        Case "G"
                                            ' G logs the same way and then calls support_btn_Click
                                            ' on this form, inside its own Try.
                                            msglog("", "", "", "", ruser, "", "Codice", "Codice Cmd - Anydesk")
                                            Try
                                                ' AnyDesk starts from the interface folder as Support
                                                ' Help starts it; a missing file shows a message box.
                                                support_btn_Click(Me, Nothing)
                                            Catch ex As Exception
                                                ' The message box is modal. The tick does not go on
                                                ' to the relay bytes and the cleanup until it is
                                                ' closed.
                                                MsgBox(ex.ToString)
                                            End Try
                                    End Select
                                Else
                                    ' Rows that do not match rGate get 221 for every gate letter
                                    ' in this mode, F and G included.
                                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(y)("Board"))) = 221 'DD '1101
                                End If
                            Next
                            ' The Select below has no Case for D to G. With rGate 33 and one of
                            ' those letters, slot 33 keeps the value it held before this tick, or
                            ' the value a Boards row numbered 33 wrote in the loop.
                            If rGate = 33 Then
                                Select Case rCode
                                    Case "C"
                                        relay_command_byte_array(33) = 14 '0E '1110
                                        msglog("", "", "", "", ruser, "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r1_name"), "Codice Cmd - Normal")
                                    Case "A"
                                        relay_command_byte_array(33) = 2 '02 '1101
                                        msglog("", "", "", "", ruser, "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r1_name"), "Codice Cmd - Open")
                                    Case "B"
                                        relay_command_byte_array(33) = 3 '03 '1101
                                        msglog("", "", "", "", ruser, "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r1_name"), "Codice Cmd - Hold")
                                End Select
                            Else
                                relay_command_byte_array(33) = 13 '0D '1101
                            End If
                            ' Relay 34 is handled the same way as 33, with the same missing Cases
                            ' for D to G.
                            If rGate = 34 Then
                                Select Case rCode
                                    Case "C"
                                        relay_command_byte_array(34) = 14 '0E '1110
                                        msglog("", "", "", "", ruser, "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r2_name"), "Codice Cmd - Normal")
                                    Case "A"
                                        relay_command_byte_array(34) = 2 '02 '1101
                                        msglog("", "", "", "", ruser, "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r2_name"), "Codice Cmd - Open")
                                    Case "B"
                                        relay_command_byte_array(34) = 3 '03 '1101
                                        msglog("", "", "", "", ruser, "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r2_name"), "Codice Cmd - Hold")
                                End Select
                            Else
                                relay_command_byte_array(34) = 13 '0D '1101
                            End If
                            ' F has started the download (&HE9), which the relay command would
                            ' replace.
                            If rCode <> "F" Then command_byte = &HCE 'CE '1110
                            ' Gate commands write no reply and remove no response row. The
                            ' connection is released and the tick ends.
                            If Not (sqlDR Is Nothing) Then
                                ' This cleanup works on the shared sqlDR and dbCon fields, in
                                ' whatever state they were left. The per-request connection
                                ' further down is never created for gate commands.
                                If Not sqlDR.IsClosed Then
                                    Try
                                        sqlDR.Close()
                                        sqlDR.Dispose()
                                    Catch ex As Exception
                                    End Try
                                End If
                            End If
                            If Not (dbCon Is Nothing) Then
                                If Not (dbCon.State = ConnectionState.Closed) Then
                                    Try
                                        dbCon.Close()
                                        dbCon.Dispose()
                                    Catch ex As Exception
                                    End Try
                                End If
                            End If

                            ' Returning here means a gate letter never reaches the search, add,
                            ' delete, edit, enable or board-check steps, and remoteCode stays as
                            ' it was.
                            Return
                        End If

                        ' One MySqlConnection serves this request. It is opened and closed
                        ' around each statement, and Using disposes it at the end of the
                        ' block.
                        Dim ConnectionString As String = GetConnectionStringForCodice(codicedb)
                        ' Each reply and each response-row delete below opens myConnection, runs
                        ' one statement and closes it, so no two statements share an open session.
                        ' The branches are tried in order. An rCode of S wins over any rGate; then
                        ' Add, Delete, Edit and 0 are chosen by rGate. Anything else falls through
                        ' to the enable and board checks.
                        Using myConnection As MySqlConnection = New MySqlConnection(ConnectionString)
                            ' S searches by unit. It answers with one 'Found' row per matching
                            ' code, or a single 'No Unit Found' row.
                            If rCode = "S" Then
                                'Code Search
                                Dim StrExpr As String = ""
                                ' Single quotes are doubled for the DataTable.Select filter,
                                ' so unit 12'A becomes '12''A'.
                                StrExpr = "unit = '" + Replace(rUnit, "'", "''") + "'"
                                ' report_code_row is a field of the form. It holds this search's
                                ' matches until the next search or gate-0 check replaces it.
                                report_code_row = Me.KeypadDataSet.codes.Select(StrExpr)
                                ' Rxunit starts as the requested unit so the not-found reply can
                                ' echo it. In the found loop it is replaced by each row's stored
                                ' unit.
                                Dim Rxunit As String = rUnit
                                Dim rxcode As String
                                Dim rxname As String
                                Dim rxstatus As String
                                Dim rxvipstatus As String
                                Dim rxtimezone As String
                                Dim rxaccesszone As String
                                Dim rxexpire As String
                                If report_code_row.Length > 0 Then
                                    Dim i4 As Integer
                                    ' Each field is read through a fresh CopyToDataTable of all
                                    ' matches. That table keeps the array's order, so Rows(i4) is
                                    ' always the i4-th match. Three matches for one unit produce
                                    ' three separate INSERTs, one for each row.
                                    For i4 = 0 To report_code_row.Length - 1
                                        ' Read the Data Table
                                        Rxunit = report_code_row.CopyToDataTable.Rows(i4).Item("unit")
                                        rxcode = report_code_row.CopyToDataTable.Rows(i4).Item("code")
                                        rxname = report_code_row.CopyToDataTable.Rows(i4).Item("name")
                                        rxstatus = report_code_row.CopyToDataTable.Rows(i4).Item("status")
                                        ' Status text goes back to the single digit used by
                                        ' Add and Edit, from Vacant 0 through Non Tenant 9.
                                        ' Text that matches none of these is sent as it is.
                                        Select Case rxstatus
                                            ' Worked case: a stored status of Payment Due is
                                            ' answered as 2. A status text outside this list is
                                            ' answered unchanged.
                                            Case "Vacant"
                                                rxstatus = "0"
                                            Case "Current"
                                                rxstatus = "1"
                                            Case "Payment Due"
                                                rxstatus = "2"
                                            Case "Locked Out"
                                                rxstatus = "3"
                                            Case "Auto Expire"
                                                rxstatus = "4"
                                            Case "Additional"
                                                rxstatus = "5"
                                            Case "Valid"
                                                rxstatus = "6"
                                            Case "Latch Code"
                                                rxstatus = "7"
                                            Case "Usage"
                                                rxstatus = "8"
                                            Case "Non Tenant"
                                                rxstatus = "9"
                                        End Select
                                        ' The timezone column is read as its stored name, and the
                                        ' loop below swaps it for the id of the matching timezone
                                        ' row.
                                        rxtimezone = report_code_row.CopyToDataTable.Rows(i4).Item("tz")
                                        Dim ii As UShort
                                        ' The timezone name is replaced by its id, and below
                                        ' the zone name by its zonenum. A name with no match
                                        ' is sent unchanged.
                                        For ii = 0 To Me.TZ_DataSet.timezones.Count - 1
                                            ' Names are compared as exact text, and the first
                                            ' matching timezone row wins.
                                            If rxtimezone = Me.TZ_DataSet.timezones.Rows(ii)("tzname") Then
                                                rxtimezone = Me.TZ_DataSet.timezones.Rows(ii)("id")
                                                Exit For
                                            End If
                                        Next
                                        ' The access zone goes the same way: its stored zonename
                                        ' becomes the zonenum of the first matching KPZones row.
                                        rxaccesszone = report_code_row.CopyToDataTable.Rows(i4).Item("accesszone")
                                        For ii = 0 To Me.KP_BoardsDataSet.KPZones.Count - 1
                                            If rxaccesszone = Me.KP_BoardsDataSet.KPZones.Rows(ii)("zonename") Then
                                                rxaccesszone = Me.KP_BoardsDataSet.KPZones.Rows(ii)("zonenum")
                                                Exit For
                                            End If
                                        Next
                                        ' VIP goes out as "on" or "off", the same words rVip
                                        ' carries on Add and Edit.
                                        If report_code_row.CopyToDataTable.Rows(i4).Item("VIP") = True Then
                                            rxvipstatus = "on"
                                        Else
                                            rxvipstatus = "off"
                                        End If
                                        ' Date.Parse reads the stored expiry with the current
                                        ' culture, and the reply uses yyyy-MM-dd. Under a US
                                        ' culture a local "03/15/25" is sent as "2025-03-15".
                                        rxexpire = Format(Date.Parse(report_code_row.CopyToDataTable.Rows(i4).Item("expire")), "yyyy-MM-dd")

                                        Try
                                            ' The connection is opened and closed once per
                                            ' matched row. A failure for one row is swallowed
                                            ' and the loop moves on to the next.
                                            myConnection.Open()

                                            ' The message column is fixed to Found and
                                            ' sysman_index to NULL. Only the data values are
                                            ' parameters; the table name is joined in from
                                            ' codiceTable.
                                            strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `name`, `unit`, `status`, `tz`, `az`,`vip`, `expo`, `message`, `sysman_index`) VALUES (@code, @name, @unit, @status, @tz, @az, @vip, @expo, 'Found', NULL);"
                                            sqlCmd = New MySqlCommand(strQuery, myConnection)
                                            ' AddWithValue takes each parameter type from the
                                            ' value it is given. All eight values here are String
                                            ' variables, the formatted expiry included.
                                            sqlCmd.Parameters.AddWithValue("@code", rxcode)
                                            sqlCmd.Parameters.AddWithValue("@name", rxname)
                                            sqlCmd.Parameters.AddWithValue("@unit", Rxunit)
                                            sqlCmd.Parameters.AddWithValue("@status", rxstatus)
                                            sqlCmd.Parameters.AddWithValue("@tz", rxtimezone)
                                            sqlCmd.Parameters.AddWithValue("@az", rxaccesszone)
                                            sqlCmd.Parameters.AddWithValue("@vip", rxvipstatus)
                                            sqlCmd.Parameters.AddWithValue("@expo", rxexpire)
                                            ' ExecuteReader runs the INSERT, and the empty reader
                                            ' it returns is closed at once.
                                            sqlDR = sqlCmd.ExecuteReader()
                                            If Not (sqlDR Is Nothing) Then
                                                If Not sqlDR.IsClosed Then
                                                    Try
                                                        sqlDR.Close()
                                                        sqlDR.Dispose()
                                                    Catch ex As Exception
                                                    End Try
                                                End If
                                            End If
                                            If Not (myConnection Is Nothing) Then
                                                If Not (myConnection.State = ConnectionState.Closed) Then
                                                    Try
                                                        myConnection.Close()
                                                        myConnection.Dispose()
                                                    Catch ex As Exception
                                                    End Try
                                                End If
                                            End If

                                        Catch ex As Exception
                                            Try
                                                If Not (sqlDR Is Nothing) Then
                                                    If Not sqlDR.IsClosed Then
                                                        Try
                                                            sqlDR.Close()
                                                            sqlDR.Dispose()
                                                        Catch ex2 As Exception
                                                        End Try
                                                    End If
                                                End If
                                                If Not (myConnection Is Nothing) Then
                                                    If Not (myConnection.State = ConnectionState.Closed) Then
                                                        Try
                                                            myConnection.Close()
                                                            myConnection.Dispose()
                                                        Catch ex2 As Exception
                                                        End Try
                                                    End If
                                                End If
                                            Catch ex2 As Exception
                                            End Try
                                            Try
                                                myConnection.Close()
                                                myConnection.Dispose()
                                            Catch ex2 As Exception
                                            End Try
                                        End Try
                                    Next


                                Else

                                    Try
                                        ' When no code has this unit, one reply is written, and
                                        ' its unit is the one requested.
                                        myConnection.Open()
                                        ' The not-found reply carries code 'S' and blanks for
                                        ' name and location.
                                        strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `name`, `unit`, `location`, `message`,  `sysman_index`) VALUES ('S', ' ', @unit, ' ', 'No Unit Found', NULL);"
                                        sqlCmd = New MySqlCommand(strQuery, myConnection)
                                        ' Rxunit still holds rUnit here because the found loop
                                        ' never ran.
                                        sqlCmd.Parameters.AddWithValue("@unit", Rxunit)
                                        sqlDR = sqlCmd.ExecuteReader()
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        End If
                                    Catch ex As Exception
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                    End Try

                                End If
                                ' This last release runs after either kind of reply. By then the
                                ' reader and connection are normally closed already, and the state
                                ' checks then skip the Close and Dispose calls.
                                If Not (sqlDR Is Nothing) Then
                                    If Not sqlDR.IsClosed Then
                                        Try
                                            sqlDR.Close()
                                            sqlDR.Dispose()
                                        Catch ex As Exception
                                        End Try
                                    End If
                                End If
                                If Not (myConnection Is Nothing) Then
                                    If Not (myConnection.State = ConnectionState.Closed) Then
                                        Try
                                            myConnection.Close()
                                            myConnection.Dispose()
                                        Catch ex As Exception
                                        End Try
                                    End If
                                End If
                                ' A search removes no response row, unlike Add, Delete and
                                ' Edit.
                                Exit Sub

                            ElseIf rGate = "Add" Then
                                ' All of Add's checks and writes sit in this Try. Whatever fails,
                                ' the Catch sends one error reply and then falls through to the
                                ' response-row delete.
                                Try

                                    ' Val gives 0 for an empty code, an all-zero code and one
                                    ' that does not start with a digit. All of these are
                                    ' refused and answered "Tenant Data Error".
                                    If Val(rCode) = 0 Then
                                        ' The Catch does not match this message text, so a zero
                                        ' code is answered as Tenant Data Error. Worked case:
                                        ' '0012' gives Val 12 and passes, while 'A12' gives 0 and
                                        ' is refused.
                                        Throw New Exception("Code 0 Invalid")
                                    End If
                                    'Code Exists already
                                    Dim i4 As Integer
                                    ' The duplicate check covers every unit, so a code can
                                    ' exist only once in codes.
                                    For i4 = 0 To KeypadDataSet.codes.Rows.Count - 1
                                        'Code Already Exists
                                        If KeypadDataSet.codes.Rows(i4)("code") = rCode Then
                                            ' The Catch compares ex.Message with this exact text.
                                            ' Changing the text here would turn duplicate replies
                                            ' into Tenant Data Error.
                                            Throw New Exception("Duplicate Code Found")
                                        End If
                                    Next


                                    'Declare Defaults
                                    Dim SDT1 As Date = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("defaulrexpire")
                                    ' SDT1, read from defaulrexpire, becomes Expire below;
                                    ' EDT1, read from defaultstart, becomes Start.
                                    Dim EDT1 As Date = Me.GarnoNorSettingsDataSet.Settings.Rows(0)("defaultstart")
                                    ' StatusString starts as the text 0, and that text is what
                                    ' gets stored when rStatus matches no Case below.
                                    Dim StatusString As String = "0"
                                    ' Add accepts status digits 0, 2, 3, 6, 7 and 9. Any other
                                    ' value, including 1, 4, 5 and 8, leaves the status as the
                                    ' text "0".
                                    Select Case rStatus
                                        ' A digit read back from a search is not always accepted
                                        ' here. A search answers 1 for a Current code, and sending
                                        ' that 1 in an Add stores the text 0.
                                        Case "0"
                                            StatusString = "Vacant"
                                        Case "2"
                                            StatusString = "Payment Due"
                                        Case "3"
                                            StatusString = "Locked Out"
                                        Case "6"
                                            StatusString = "Valid"
                                        Case "9"
                                            StatusString = "Non Tenant"
                                        Case "7"
                                            StatusString = "Latch Code"
                                    End Select

                                    'Find Timezone
                                    Dim tzstring As String = Me.TZ_DataSet.timezones.Select("id = '" & Replace(rTZ, "'", "''") & "'").CopyToDataTable.Rows(0)("tzname")

                                    'Find Acces Zone
                                    Dim azstring As String = Me.KP_BoardsDataSet.KPZones.Select("zonenum = '" & Replace(rAZ, "'", "''") & "'").CopyToDataTable.Rows(0)("zonename")

                                    ' Add Code
                                    ' Add to Table
                                    ' - Create new record.
                                    Dim newRow As keypadDataSet.codesRow = KeypadDataSet.codes.NewRow()
                                    ' The timezone and access zone lookups above throw when
                                    ' rTZ or rAZ matches no row, because CopyToDataTable
                                    ' refuses an empty source. The add then stops before any
                                    ' row is created and replies "Tenant Data Error".
                                    newRow.unit = rUnit
                                    ' The code is stored exactly as sent, leading zeros included.
                                    ' The On-Site change row below can carry a differently padded
                                    ' form of it.
                                    newRow.code = rCode
                                    newRow.name = rName
                                    newRow.status = StatusString
                                    newRow.TZ = tzstring
                                    newRow.AccessZone = azstring
                                    ' Format writes the Settings dates as month, day and two-digit
                                    ' year. The slash stands for the current culture's date
                                    ' separator, so under a culture that uses dots the stored text
                                    ' has dots.
                                    newRow.Expire = Format(SDT1, "MM/dd/yy")
                                    newRow.Start = Format(EDT1, "MM/dd/yy")
                                    ' New codes start with maxcnt 999 and currentcnt 1, and
                                    ' Nontenant is set to "Non Tenant" whatever the status.
                                    newRow.maxcnt = 999
                                    newRow.currentcnt = 1
                                    ' Any rVip other than on stores False, so a missing value
                                    ' leaves the new code as not VIP.
                                    If rVip = "on" Then
                                        newRow.VIP = True
                                    Else
                                        newRow.VIP = False
                                    End If
                                    newRow.Nontenant = "Non Tenant"
                                    ' The row exists only in memory until
                                    ' CodesTableAdapter.Update below.
                                    KeypadDataSet.codes.Rows.Add(newRow)

                                    ' On-Site systems also record the add in changes with
                                    ' changecode 1. Delete writes 0, and Edit writes 2, or 0
                                    ' then 1 when the code itself changes.
                                    If Me.GarnoNorSettingsDataSet.Settings.Rows(0)("SysType") = "On-Site" Then
                                        ' tempCodeLen keeps the sent length so the padding below
                                        ' can restore it after Val has stripped characters.
                                        Dim tempCodeLen As Integer = Len(rCode)
                                        Dim tempcode As String = rCode
                                        ' Val reads the leading digits as a number, and ToString
                                        ' writes them without leading zeros, so '0042' becomes
                                        ' '42'.
                                        tempcode = Val(tempcode).ToString

                                        ' Val drops leading zeros and any trailing non-digits,
                                        ' and the length difference puts zeros back on the
                                        ' left. "00123" gives "123", a difference of 2, and so
                                        ' "00123" again; "12AB" gives "12" and becomes "0012".
                                        ' A difference above 10 leaves the Val result as it
                                        ' is.
                                        Select Case tempCodeLen - Len(tempcode)
                                            ' A difference of exactly 10 replaces the value with
                                            ' ten zeros instead of padding it. An eleven-character
                                            ' code made of the digit 5 followed by ten letters
                                            ' gives Val 5, length 1 and a difference of 10.
                                            Case 10
                                                tempcode = "0000000000"

                                            Case 9
                                                tempcode = "000000000" & tempcode
                                            Case 8
                                                tempcode = "00000000" & tempcode
                                            Case 7
                                                tempcode = "0000000" & tempcode
                                            Case 6
                                                tempcode = "000000" & tempcode
                                            Case 5
                                                tempcode = "00000" & tempcode
                                            Case 4
                                                tempcode = "0000" & tempcode
                                            Case 3
                                                tempcode = "000" & tempcode
                                            Case 2
                                                tempcode = "00" & tempcode
                                            Case 1
                                                tempcode = "0" & tempcode
                                            Case 0
                                                tempcode = tempcode
                                            Case Else
                                                tempcode = tempcode
                                        End Select
                                        ' The change row gets the same values as the new codes
                                        ' row, except for code, which is the re-padded tempcode.
                                        Dim newrow2 As DataRow = KeypadDataSet.changes.NewRow
                                        ' changecode, maxcnt and currentcnt are given as text, and
                                        ' the DataRow converts them to the types of the changes
                                        ' columns.
                                        newrow2("changecode") = "1"
                                        newrow2("unit") = rUnit
                                        newrow2("code") = tempcode
                                        newrow2("name") = rName
                                        newrow2("status") = StatusString
                                        newrow2("tz") = tzstring
                                        newrow2("AccessZone") = azstring
                                        newrow2("expire") = Format(SDT1, "MM/dd/yy")
                                        newrow2("start") = Format(EDT1, "MM/dd/yy")

                                        newrow2("maxcnt") = "999"
                                        If rVip = "on" Then
                                            newrow2("VIP") = True
                                        Else
                                            newrow2("VIP") = False
                                        End If
                                        newrow2("Nontenant") = "Non Tenant"
                                        newrow2("currentcnt") = "1"
                                        KeypadDataSet.changes.AddchangesRow(newrow2)
                                    End If

                                    ' Update writes the new row. Fill then reloads codes from
                                    ' the database so the grid and later lookups see the
                                    ' stored data.
                                    Me.Codes_BS.EndEdit()
                                    ' Fill reloads codes from the database, so after it the table
                                    ' shows only what Update has written.
                                    Me.CodesTableAdapter.Update(KeypadDataSet.codes)
                                    Me.CodesTableAdapter.Fill(KeypadDataSet.codes)
                                    ' changes is written after codes. If the codes Update throws,
                                    ' the Catch sends an error reply and the changes row is never
                                    ' written.
                                    If Me.GarnoNorSettingsDataSet.Settings.Rows(0)("SysType") = "On-Site" Then
                                        Me.ChangesBindingSource.EndEdit()
                                        Me.ChangesTableAdapter.Update(KeypadDataSet.changes)
                                        Me.ChangesTableAdapter.Fill(KeypadDataSet.changes)
                                    End If

                                    msg_flg2 = 0
                                    ' The 'Added Record' entry is written only after both tables
                                    ' are saved. A failure before that point is logged by the
                                    ' Catch instead.
                                    msglog("", "", "", rUnit, rName, rCode, "Codice", "Added Record")
                                    'Reply
                                    ' Send to Codice
                                    Try
                                        ' If this reply cannot be written the sub exits, and
                                        ' the response-row delete after the Try is skipped.
                                        myConnection.Open()
                                        strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `name`, `unit`, `location`, `message`,  `sysman_index`) VALUES (@code, @name, @unit, ' ', 'Code Added', NULL);"
                                        sqlCmd = New MySqlCommand(strQuery, myConnection)
                                        sqlCmd.Parameters.AddWithValue("@code", rCode)
                                        sqlCmd.Parameters.AddWithValue("@name", rName)
                                        sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                        sqlDR = sqlCmd.ExecuteReader()
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex As Exception
                                                End Try
                                            End If

                                        End If
                                    Catch ex As Exception
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If

                                        End If
                                        ' Leaving here skips both the error Catch and the
                                        ' response-row delete, so a failed success reply leaves
                                        ' the response table as it was.
                                        Exit Sub

                                    End Try


                                Catch ex As Exception
                                    ' Only a duplicate is reported by name. Every other
                                    ' failure, including an unknown timezone or access zone or
                                    ' a zero code, is sent back as "Tenant Data Error". After
                                    ' the reply, flow continues to the response-row delete
                                    ' below.
                                    msg_flg2 = 0
                                    ' rreply holds the text that is both logged and sent, so the
                                    ' log entry and the reply match.
                                    Dim rreply As String
                                    If ex.Message = "Duplicate Code Found" Then
                                        rreply = "Duplicate Code Found"
                                        msglog("", "", "", rUnit, rName, rCode, "Codice", rreply)
                                    Else
                                        rreply = "Tenant Data Error"
                                        msglog("", "", "", rUnit, rName, rCode, "Codice", rreply)
                                    End If

                                    'Reply
                                    ' Send to Codice
                                    Try
                                        ' This runs only for errors raised before the success
                                        ' reply, because a failed success reply has already exited
                                        ' in its own Catch.
                                        myConnection.Open()
                                        ' Unlike the success reply, the message here is a
                                        ' parameter, carrying rreply.
                                        strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `name`, `unit`, `location`, `message`,  `sysman_index`) VALUES (@code, @name, @unit, ' ', @message, NULL);"
                                        sqlCmd = New MySqlCommand(strQuery, myConnection)
                                        sqlCmd.Parameters.AddWithValue("@code", rCode)
                                        sqlCmd.Parameters.AddWithValue("@name", rName)
                                        sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                        sqlCmd.Parameters.AddWithValue("@message", rreply)
                                        sqlDR = sqlCmd.ExecuteReader()
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                    Catch ex2 As Exception
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex3 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex3 As Exception
                                                End Try
                                            End If
                                        End If
                                        ' If even the error reply fails, the sub ends without the
                                        ' response-row delete.
                                        Exit Sub
                                    End Try
                                End Try
                                ' Runs after either the success reply or the error reply. It
                                ' removes the one response row for rUnit with the lowest
                                ' sysman_index.
                                Try
                                    myConnection.Open()
                                    strQuery = "DELETE FROM " & codiceTable & "_response WHERE unit = @unit ORDER BY sysman_index ASC LIMIT 1"
                                    sqlCmd = New MySqlCommand(strQuery, myConnection)
                                    sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                    sqlDR = sqlCmd.ExecuteReader()
                                    If Not (sqlDR Is Nothing) Then
                                        If Not sqlDR.IsClosed Then
                                            Try
                                                sqlDR.Close()
                                                sqlDR.Dispose()
                                            Catch ex As Exception
                                            End Try
                                        End If
                                    End If
                                    If Not (myConnection Is Nothing) Then
                                        If Not (myConnection.State = ConnectionState.Closed) Then
                                            Try
                                                myConnection.Close()
                                                myConnection.Dispose()
                                            Catch ex As Exception
                                            End Try
                                        End If
                                    End If
                                Catch ex As Exception
                                    ' A failure here shows a modal message box with the full
                                    ' exception before giving up.
                                    MsgBox(ex.ToString)

                                    If Not (sqlDR Is Nothing) Then
                                        If Not sqlDR.IsClosed Then
                                            Try
                                                sqlDR.Close()
                                                sqlDR.Dispose()
                                            Catch ex3 As Exception
                                            End Try
                                        End If
                                    End If
                                    If Not (myConnection Is Nothing) Then
                                        If Not (myConnection.State = ConnectionState.Closed) Then
                                            Try
                                                myConnection.Close()
                                                myConnection.Dispose()
                                            Catch ex3 As Exception
                                            End Try
                                        End If

                                    End If

                                    ' The sub ends here after the message box. The add itself and
                                    ' its reply were done before this delete.
                                    Exit Sub
                                End Try
                                If Not (sqlDR Is Nothing) Then
                                    If Not sqlDR.IsClosed Then
                                        Try
                                            sqlDR.Close()
                                            sqlDR.Dispose()
                                        Catch ex3 As Exception
                                        End Try
                                    End If
                                End If
                                If Not (myConnection Is Nothing) Then
                                    If Not (myConnection.State = ConnectionState.Closed) Then
                                        Try
                                            myConnection.Close()
                                            myConnection.Dispose()
                                        Catch ex3 As Exception
                                        End Try
                                    End If

                                End If
                                ' Add always ends the tick here, so it never reaches the enable or
                                ' board checks and never sets remoteCode.
                                Exit Sub
                            ElseIf rGate = "Delete" Then
                                ' Delete's checks and writes sit in one Try, and the Catch turns
                                ' any failure into a Tenant Data Error reply.
                                Try

                                    Dim i4 As Integer
                                    ' deleted records whether the scan found a row. The loop can
                                    ' also end by simply running out of rows, and this flag tells
                                    ' the two cases apart.
                                    Dim deleted As Boolean = False
                                    ' A code sent with the wrong unit matches no row. It is then
                                    ' answered as an error and nothing is removed.
                                    For i4 = 0 To KeypadDataSet.codes.Count - 1
                                        ' A row is removed only when both unit and code match,
                                        ' and the first match ends the loop.
                                        If KeypadDataSet.codes.Rows(i4)("unit") = rUnit And KeypadDataSet.codes.Rows(i4)("code") = rCode Then

                                            'Delete Temp Time Zone Table.
                                            If KeypadDataSet.TempTZ.Count <> 0 Then
                                                Dim i5 As Integer
                                                For i5 = 0 To KeypadDataSet.TempTZ.Count - 1
                                                    ' Only the first TempTZ row for this code is
                                                    ' removed. Exit For is needed because Fill reloads
                                                    ' TempTZ, so i5 no longer points at the same rows.
                                                    If KeypadDataSet.TempTZ.Rows(i5)("code") = rCode Then
                                                        ' The log entry is written before the delete because
                                                        ' it reads unit and name from the TempTZ row about
                                                        ' to be removed.
                                                        msg_flg2 = 0
                                                        msglog("", "", "", KeypadDataSet.TempTZ.Rows(i5)("unit"), KeypadDataSet.TempTZ.Rows(i5)("name"), rCode, "GarnoNor", "  Temp TZ Deleted  ")
                                                        ' Delete marks the row as deleted; Update then sends
                                                        ' the deletion to the database, and Fill reloads
                                                        ' TempTZ.
                                                        KeypadDataSet.TempTZ(i5).Delete()
                                                        Me.TempTZBindingSource.EndEdit()
                                                        Me.TempTZTableAdapter.Update(KeypadDataSet.TempTZ)
                                                        Me.TempTZTableAdapter.Fill(KeypadDataSet.TempTZ)
                                                        Exit For
                                                    End If
                                                Next
                                            End If

                                            'Change Table
                                            Dim newrow As DataRow = KeypadDataSet.changes.NewRow
                                            ' The change row is written before the code row is
                                            ' deleted. It copies status, tz, zone and dates from
                                            ' the row about to go.
                                            newrow("unit") = rUnit
                                            ' Unlike Add, Delete writes a change row on every
                                            ' system type, not only On-Site.
                                            newrow("code") = rCode
                                            newrow("name") = rName
                                            ' fname gets the literal text fname, the same
                                            ' placeholder Edit uses.
                                            newrow("fname") = "fname"
                                            newrow("status") = KeypadDataSet.codes.Rows(i4)("status")
                                            newrow("tz") = KeypadDataSet.codes.Rows(i4)("tz")
                                            newrow("AccessZone") = KeypadDataSet.codes.Rows(i4)("accesszone")
                                            newrow("expire") = KeypadDataSet.codes.Rows(i4)("expire")
                                            newrow("start") = KeypadDataSet.codes.Rows(i4)("start")
                                            ' The counts and VIP are fixed values here, not copies
                                            ' from the stored row.
                                            newrow("maxcnt") = 999
                                            newrow("currentcnt") = 0
                                            newrow("vip") = False
                                            newrow("changecode") = "0"
                                            ' The change row is saved before the codes row is
                                            ' marked deleted. A failure in the codes update
                                            ' therefore still leaves the change recorded.
                                            KeypadDataSet.changes.AddchangesRow(newrow)
                                            Me.ChangesBindingSource.EndEdit()
                                            Me.ChangesTableAdapter.Update(KeypadDataSet.changes)
                                            Me.ChangesTableAdapter.Fill(KeypadDataSet.changes)

                                            'Delete Row
                                            KeypadDataSet.codes.Rows(i4).Delete()
                                            Me.Codes_BS.EndEdit()
                                            ' Update sends the DELETE for the marked row to the
                                            ' database.
                                            Me.CodesTableAdapter.Update(KeypadDataSet.codes)
                                            Me.CodesTableAdapter.Fill(KeypadDataSet.codes)
                                            ' Exit For stops the scan because Fill has just
                                            ' reloaded codes, so i4 would no longer index the
                                            ' same rows.
                                            deleted = True
                                            Exit For
                                        End If

                                    Next
                                    ' A unit-and-code pair with no match is answered as Tenant
                                    ' Data Error, not with a separate not-found message.
                                    If Not deleted Then
                                        Throw New Exception("Code Not Found")
                                    End If
                                    msg_flg2 = 0
                                    msglog("", "", "", rUnit, rName, rCode, "Codice", "Deleted Record")
                                    'Reply
                                    ' Send to Codice
                                    Try
                                        ' The success reply carries the fixed message Code Deleted
                                        ' with the requested code, name and unit.
                                        myConnection.Open()
                                        strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `name`, `unit`, `location`, `message`,  `sysman_index`) VALUES (@code, @name, @unit, ' ', 'Code Deleted', NULL);"
                                        sqlCmd = New MySqlCommand(strQuery, myConnection)
                                        sqlCmd.Parameters.AddWithValue("@code", rCode)
                                        sqlCmd.Parameters.AddWithValue("@name", rName)
                                        sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                        sqlDR = sqlCmd.ExecuteReader()
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        End If
                                    Catch ex As Exception
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                        ' As in Add, a failed success reply ends the tick with no
                                        ' response-row delete.
                                        Exit Sub
                                    End Try


                                Catch ex As Exception
                                    ' Send to Codice
                                    msg_flg2 = 0

                                    ' Errors during the delete reply "Tenant Data Error". If
                                    ' even that reply fails, the sub returns without removing
                                    ' a response row.
                                    msglog("", "", "", rUnit, rName, rCode, "Codice", "Tenant Data Error 1")
                                    ' This error path matches Add's, except that the message is
                                    ' fixed text rather than a parameter.
                                    Try
                                        myConnection.Open()
                                        strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `name`, `unit`, `location`, `message`,  `sysman_index`) VALUES (@code, @name, @unit, ' ', 'Tenant Data Error', NULL);"
                                        sqlCmd = New MySqlCommand(strQuery, myConnection)
                                        sqlCmd.Parameters.AddWithValue("@code", rCode)
                                        sqlCmd.Parameters.AddWithValue("@name", rName)
                                        sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                        sqlDR = sqlCmd.ExecuteReader()
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex3 As Exception
                                                End Try
                                            End If

                                        End If
                                    Catch ex2 As Exception
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex3 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex3 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not disable_error_msgs Then
                                            msg_flg2 = 2
                                            msglog("", "", "", "", "", "", "Codice", "Tenant Data Error 2")
                                        End If
                                        ' Return ends the sub just as Exit Sub would, and the
                                        ' response row is kept.
                                        Return
                                    End Try


                                End Try
                                ' Reached after the success reply or the error reply. As in
                                ' Add, it removes the response row for rUnit with the lowest
                                ' sysman_index.
                                Try
                                    myConnection.Open()
                                    strQuery = "DELETE FROM " & codiceTable & "_response WHERE unit = @unit ORDER BY sysman_index ASC LIMIT 1"
                                    sqlCmd = New MySqlCommand(strQuery, myConnection)
                                    sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                    sqlDR = sqlCmd.ExecuteReader()
                                    If Not (sqlDR Is Nothing) Then
                                        If Not sqlDR.IsClosed Then
                                            Try
                                                sqlDR.Close()
                                                sqlDR.Dispose()
                                            Catch ex As Exception
                                            End Try
                                        End If
                                    End If
                                    If Not (myConnection Is Nothing) Then
                                        If Not (myConnection.State = ConnectionState.Closed) Then
                                            Try
                                                myConnection.Close()
                                                myConnection.Dispose()
                                            Catch ex As Exception
                                            End Try
                                        End If
                                    End If
                                Catch ex As Exception
                                    If Not (sqlDR Is Nothing) Then
                                        If Not sqlDR.IsClosed Then
                                            Try
                                                sqlDR.Close()
                                                sqlDR.Dispose()
                                            Catch ex3 As Exception
                                            End Try
                                        End If
                                    End If
                                    If Not (myConnection Is Nothing) Then
                                        If Not (myConnection.State = ConnectionState.Closed) Then
                                            Try
                                                myConnection.Close()
                                                myConnection.Dispose()
                                            Catch ex3 As Exception
                                            End Try
                                        End If
                                    End If
                                    If Not disable_error_msgs Then
                                        msg_flg2 = 2
                                        msglog("", "", "", "", "", "", "Codice", "Tenant Data Error 3")
                                    End If
                                    ' A failed delete here is only logged; unlike Add, no message
                                    ' box is shown.
                                    Exit Sub
                                End Try
                                If Not (sqlDR Is Nothing) Then
                                    If Not sqlDR.IsClosed Then
                                        Try
                                            sqlDR.Close()
                                            sqlDR.Dispose()
                                        Catch ex3 As Exception
                                        End Try
                                    End If
                                End If
                                If Not (myConnection Is Nothing) Then
                                    If Not (myConnection.State = ConnectionState.Closed) Then
                                        Try
                                            myConnection.Close()
                                            myConnection.Dispose()
                                        Catch ex3 As Exception
                                        End Try
                                    End If

                                End If
                                Exit Sub
                            ElseIf rGate = "Edit" Then 'rStatus = Unit #
                                'Edit code here
                                Try
                                    ' The expiry is normalised first, so an unparsable date
                                    ' stops the edit before anything changes. "2025-03-15"
                                    ' becomes "03/15/25".
                                    rExpo = Format(Date.Parse(rExpo), "MM/dd/yy")
                                    ' The code check comes after the date parse, so an unparsable
                                    ' expiry and a zero code both end as Tenant Data Error.
                                    If Val(rCode) = 0 Then
                                        Throw New Exception("Code 0 Invalid")
                                    End If


                                    'Check for Existing Code if edit is not the same code
                                    If rOldCode <> rCode Then
                                        'Code Already Exists
                                        Dim i5 As Integer
                                        ' The duplicate scan runs only when the code changes,
                                        ' so keeping the same code does not match its own row.
                                        For i5 = 0 To KeypadDataSet.codes.Rows.Count - 1
                                            ' Any existing row with the new code counts as a
                                            ' duplicate, whatever its unit. Edit's Catch does not
                                            ' look at the message, so the reply is Tenant Data
                                            ' Error rather than Duplicate Code Found.
                                            If KeypadDataSet.codes.Rows(i5)("code") = rCode Then
                                                Throw New Exception("Duplicate Code Found")
                                            End If
                                        Next
                                    End If


                                    ' Setup Status
                                    Dim StatusString As String = "0"

                                    ' Edit accepts every status digit from 0 to 9. Any other
                                    ' value leaves the text "0".
                                    Select Case rStatus
                                        ' Edit maps all ten digits, so a status read back by a
                                        ' search can be sent unchanged in an edit.
                                        Case "0"
                                            StatusString = "Vacant"
                                        Case "1"
                                            StatusString = "Current"
                                        Case "2"
                                            StatusString = "Payment Due"
                                        Case "3"
                                            StatusString = "Locked Out"
                                        Case "4"
                                            StatusString = "Auto Expire"
                                        Case "5"
                                            StatusString = "Additional"
                                        Case "6"
                                            StatusString = "Valid"
                                        Case "9"
                                            StatusString = "Non Tenant"
                                        Case "7"
                                            StatusString = "Latch Code"
                                        Case "8"
                                            StatusString = "Usage"
                                    End Select


                                    'Find Timezone
                                    Dim tzstring As String = Me.TZ_DataSet.timezones.Select("id = '" & Replace(rTZ, "'", "''") & "'").CopyToDataTable.Rows(0)("tzname")

                                    'Find Acces Zone
                                    Dim azstring As String = Me.KP_BoardsDataSet.KPZones.Select("zonenum = '" & Replace(rAZ, "'", "''") & "'").CopyToDataTable.Rows(0)("zonename")

                                    'Find Code
                                    Dim i4 As Integer
                                    ' The scan stops at the first match through the GoTo further
                                    ' down. The Throw after the loop runs only when no row
                                    ' matched.
                                    For i4 = 0 To KeypadDataSet.codes.Count - 1
                                        ' The record is found by its old unit and old code, so
                                        ' a request built from earlier values that have since
                                        ' changed finds nothing.
                                        If KeypadDataSet.codes.Rows(i4)("unit") = rOldUnit And KeypadDataSet.codes.Rows(i4)("code") = rOldCode Then

                                            'Delete Temp Time Zone Table.
                                            If KeypadDataSet.TempTZ.Count <> 0 Then
                                                Dim i5 As Integer
                                                For i5 = 0 To KeypadDataSet.TempTZ.Count - 1
                                                    ' TempTZ is matched by the old code, while the log
                                                    ' entry shows the new one.
                                                    If KeypadDataSet.TempTZ.Rows(i5)("code") = rOldCode Then
                                                        msg_flg2 = 0
                                                        msglog("", "", "", KeypadDataSet.TempTZ.Rows(i5)("unit"), KeypadDataSet.TempTZ.Rows(i5)("name"), rCode, "GarnoNor", "  Temp TZ Deleted  ")
                                                        ' Only one TempTZ row is removed, and its removal is
                                                        ' saved and TempTZ reloaded before the code row
                                                        ' changes.
                                                        KeypadDataSet.TempTZ(i5).Delete()
                                                        Me.TempTZBindingSource.EndEdit()
                                                        Me.TempTZTableAdapter.Update(KeypadDataSet.TempTZ)
                                                        Me.TempTZTableAdapter.Fill(KeypadDataSet.TempTZ)
                                                        Exit For
                                                    End If
                                                Next
                                            End If


                                            'Change Table
                                            If rOldCode = rCode Then
                                                ' Same code: one change row with changecode 2. New
                                                ' code: a changecode 0 row with the stored values,
                                                ' then a changecode 1 row with the new ones.
                                                Dim newrow As DataRow = KeypadDataSet.changes.NewRow
                                                ' The single change row takes the new values from
                                                ' the request and the looked-up zone names.
                                                newrow("unit") = rUnit
                                                newrow("code") = rCode
                                                newrow("name") = rName
                                                newrow("fname") = "fname"
                                                newrow("status") = StatusString
                                                newrow("tz") = tzstring
                                                newrow("AccessZone") = azstring
                                                newrow("expire") = rExpo
                                                ' Date.Today is formatted with the same pattern as
                                                ' the expiry, so both dates in the change row share
                                                ' one layout.
                                                newrow("start") = Format(Date.Today, "MM/dd/yy")
                                                newrow("maxcnt") = 999
                                                newrow("currentcnt") = 0
                                                If rVip = "on" Then
                                                    newrow("vip") = True
                                                Else
                                                    newrow("vip") = False
                                                End If
                                                newrow("changecode") = "2"
                                                KeypadDataSet.changes.AddchangesRow(newrow)
                                                Me.ChangesBindingSource.EndEdit()
                                                Me.ChangesTableAdapter.Update(KeypadDataSet.changes)
                                                Me.ChangesTableAdapter.Fill(KeypadDataSet.changes)
                                            Else 'For Codice this is a delete and add code setup
                                                ' The first row copies every field of the stored
                                                ' record, counts and VIP included, so it describes
                                                ' the record as it was before the edit.
                                                Dim newrow As DataRow = KeypadDataSet.changes.NewRow
                                                newrow("unit") = KeypadDataSet.codes.Rows(i4)("unit")
                                                newrow("code") = KeypadDataSet.codes.Rows(i4)("code")
                                                newrow("name") = KeypadDataSet.codes.Rows(i4)("name")
                                                newrow("fname") = "fname"
                                                newrow("status") = KeypadDataSet.codes.Rows(i4)("status")
                                                newrow("tz") = KeypadDataSet.codes.Rows(i4)("tz")
                                                newrow("AccessZone") = KeypadDataSet.codes.Rows(i4)("accesszone")
                                                newrow("expire") = KeypadDataSet.codes.Rows(i4)("expire")
                                                newrow("start") = KeypadDataSet.codes.Rows(i4)("start")
                                                newrow("maxcnt") = KeypadDataSet.codes.Rows(i4)("maxcnt")
                                                newrow("currentcnt") = KeypadDataSet.codes.Rows(i4)("currentcnt")
                                                newrow("vip") = KeypadDataSet.codes.Rows(i4)("vip")
                                                newrow("changecode") = "0"
                                                KeypadDataSet.changes.AddchangesRow(newrow)
                                                Me.ChangesBindingSource.EndEdit()
                                                Me.ChangesTableAdapter.Update(KeypadDataSet.changes)
                                                ' After this row is saved and changes reloaded, the
                                                ' same newrow object is filled with the new values
                                                ' and added a second time.
                                                Me.ChangesTableAdapter.Fill(KeypadDataSet.changes)
                                                newrow("unit") = rUnit
                                                newrow("code") = rCode
                                                newrow("name") = rName
                                                newrow("fname") = "fname"
                                                newrow("status") = StatusString
                                                newrow("tz") = tzstring
                                                newrow("AccessZone") = azstring
                                                newrow("expire") = rExpo
                                                newrow("start") = Format(Date.Today, "MM/dd/yy")
                                                newrow("maxcnt") = 999
                                                newrow("currentcnt") = 0
                                                If rVip = "on" Then
                                                    newrow("vip") = True
                                                Else
                                                    newrow("vip") = False
                                                End If
                                                ' The second row has changecode 1 and the new
                                                ' values, with start set to today and counts of 999
                                                ' and 0.
                                                newrow("changecode") = "1"
                                                KeypadDataSet.changes.AddchangesRow(newrow)
                                                Me.ChangesBindingSource.EndEdit()
                                                Me.ChangesTableAdapter.Update(KeypadDataSet.changes)
                                                Me.ChangesTableAdapter.Fill(KeypadDataSet.changes)
                                            End If


                                            ' The stored row takes the new values. Start becomes
                                            ' today, and the counts reset to maxcnt 999 and
                                            ' currentcnt 0.
                                            KeypadDataSet.codes.Rows(i4)("unit") = rUnit
                                            ' Setting columns by name on the found row changes it
                                            ' in memory only; nothing reaches the database until
                                            ' the Update below.
                                            KeypadDataSet.codes.Rows(i4)("code") = rCode
                                            KeypadDataSet.codes.Rows(i4)("name") = rName
                                            KeypadDataSet.codes.Rows(i4)("status") = StatusString
                                            KeypadDataSet.codes.Rows(i4)("tz") = tzstring
                                            KeypadDataSet.codes.Rows(i4)("accesszone") = azstring
                                            ' rExpo was normalised at the start of the edit, so
                                            ' the stored expiry has the MM/dd/yy layout.
                                            KeypadDataSet.codes.Rows(i4)("expire") = rExpo
                                            KeypadDataSet.codes.Rows(i4)("start") = Format(Date.Today, "MM/dd/yy")
                                            KeypadDataSet.codes.Rows(i4)("maxcnt") = 999
                                            ' currentcnt is reset to 0 on every edit, while Add
                                            ' starts new codes at 1.
                                            KeypadDataSet.codes.Rows(i4)("currentcnt") = 0
                                            If rVip = "on" Then
                                                KeypadDataSet.codes.Rows(i4)("vip") = True
                                            Else
                                                KeypadDataSet.codes.Rows(i4)("vip") = False
                                            End If
                                            Me.Codes_BS.EndEdit()
                                            ' Update writes the changed row, and Fill then reloads
                                            ' codes so later lookups see the stored values.
                                            Me.CodesTableAdapter.Update(KeypadDataSet.codes)
                                            Me.CodesTableAdapter.Fill(KeypadDataSet.codes)
                                            msg_flg2 = 0
                                            msglog("", "", "", rUnit, rName, rCode, "Codice", "Updated Record")
                                            'Reply
                                            ' Send to Codice
                                            Try
                                                ' The success reply uses the new code, name and
                                                ' unit, not the old ones.
                                                myConnection.Open()
                                                strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `name`, `unit`, `location`, `message`,  `sysman_index`) VALUES (@code, @name, @unit, ' ', 'Code Edited', NULL);"
                                                sqlCmd = New MySqlCommand(strQuery, myConnection)
                                                sqlCmd.Parameters.AddWithValue("@code", rCode)
                                                sqlCmd.Parameters.AddWithValue("@name", rName)
                                                sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                                sqlDR = sqlCmd.ExecuteReader()
                                                If Not (sqlDR Is Nothing) Then
                                                    If Not sqlDR.IsClosed Then
                                                        Try
                                                            sqlDR.Close()
                                                            sqlDR.Dispose()
                                                        Catch ex As Exception
                                                        End Try
                                                    End If
                                                End If
                                                If Not (myConnection Is Nothing) Then
                                                    If Not (myConnection.State = ConnectionState.Closed) Then
                                                        Try
                                                            myConnection.Close()
                                                            myConnection.Dispose()
                                                        Catch ex As Exception
                                                        End Try
                                                    End If
                                                End If
                                            Catch ex As Exception
                                                If Not (sqlDR Is Nothing) Then
                                                    If Not sqlDR.IsClosed Then
                                                        Try
                                                            sqlDR.Close()
                                                            sqlDR.Dispose()
                                                        Catch ex2 As Exception
                                                        End Try
                                                    End If
                                                End If
                                                If Not (myConnection Is Nothing) Then
                                                    If Not (myConnection.State = ConnectionState.Closed) Then
                                                        Try
                                                            myConnection.Close()
                                                            myConnection.Dispose()
                                                        Catch ex2 As Exception
                                                        End Try
                                                    End If

                                                End If
                                                ' A failed success reply ends the tick before the
                                                ' response-row delete at continueEdit.
                                                Exit Sub
                                            End Try
                                            ' Jumps past the catch block and the throw below to
                                            ' the shared response-row delete.
                                            GoTo continueEdit
                                        End If
                                    Next
                                    ' Reached only when no row matched rOldUnit and rOldCode.
                                    ' The catch below turns it into a "Tenant Data Error"
                                    ' reply.
                                    Throw New Exception("Tried to edit a record that was previously edited without searching again")

                                Catch ex As Exception
                                    msg_flg2 = 0
                                    ' Edit sends this one error text for every failure: a
                                    ' duplicate or zero code, an unparsable expiry, an unknown
                                    ' zone, or no matching record.
                                    Dim rreply As String = "Tenant Data Error"
                                    msglog("", "", "", rUnit, rName, rCode, "Codice", rreply)
                                    ' Send to Codice
                                    Try
                                        myConnection.Open()
                                        strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `name`, `unit`, `location`, `message`,  `sysman_index`) VALUES (@code, @name, @unit, ' ', @message, NULL);"
                                        sqlCmd = New MySqlCommand(strQuery, myConnection)
                                        sqlCmd.Parameters.AddWithValue("@code", rCode)
                                        sqlCmd.Parameters.AddWithValue("@name", rName)
                                        sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                        sqlCmd.Parameters.AddWithValue("@message", rreply)
                                        sqlDR = sqlCmd.ExecuteReader()
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If

                                        End If
                                    Catch ex2 As Exception
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex3 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex3 As Exception
                                                End Try
                                            End If

                                        End If
                                        If Not disable_error_msgs Then
                                            msg_flg2 = 2
                                            msglog("", "", "", "", "", "", "Codice", "Tenant Data Error 4")
                                        End If
                                        ' If the error reply also fails, the tick ends without the
                                        ' response-row delete.
                                        Exit Sub
                                    End Try

                                End Try
' Reached after a successful edit or after the error reply was sent. The delete uses the new unit,
' rUnit.
continueEdit:
                                Try
                                    myConnection.Open()
                                    strQuery = "DELETE FROM " & codiceTable & "_response WHERE unit = @unit ORDER BY sysman_index ASC LIMIT 1"
                                    sqlCmd = New MySqlCommand(strQuery, myConnection)
                                    sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                    sqlDR = sqlCmd.ExecuteReader()
                                    If Not (sqlDR Is Nothing) Then
                                        If Not sqlDR.IsClosed Then
                                            Try
                                                sqlDR.Close()
                                                sqlDR.Dispose()
                                            Catch ex As Exception
                                            End Try
                                        End If
                                    End If
                                    If Not (myConnection Is Nothing) Then
                                        If Not (myConnection.State = ConnectionState.Closed) Then
                                            Try
                                                myConnection.Close()
                                                myConnection.Dispose()
                                            Catch ex As Exception
                                            End Try
                                        End If
                                    End If
                                Catch ex As Exception
                                    If Not (sqlDR Is Nothing) Then
                                        If Not sqlDR.IsClosed Then
                                            Try
                                                sqlDR.Close()
                                                sqlDR.Dispose()
                                            Catch ex3 As Exception
                                            End Try
                                        End If
                                    End If
                                    If Not (myConnection Is Nothing) Then
                                        If Not (myConnection.State = ConnectionState.Closed) Then
                                            Try
                                                myConnection.Close()
                                                myConnection.Dispose()
                                            Catch ex3 As Exception
                                            End Try
                                        End If

                                    End If
                                    If Not disable_error_msgs Then
                                        msg_flg2 = 2
                                        msglog("", "", "", "", "", "", "Codice", "Tenant Data Error 5")
                                    End If
                                    Exit Sub
                                End Try
                                If Not (sqlDR Is Nothing) Then
                                    If Not sqlDR.IsClosed Then
                                        Try
                                            sqlDR.Close()
                                            sqlDR.Dispose()
                                        Catch ex3 As Exception
                                        End Try
                                    End If
                                End If
                                If Not (myConnection Is Nothing) Then
                                    If Not (myConnection.State = ConnectionState.Closed) Then
                                        Try
                                            myConnection.Close()
                                            myConnection.Dispose()
                                        Catch ex3 As Exception
                                        End Try
                                    End If

                                End If
                                ' Edit ends the tick here, as Add and Delete do.
                                Exit Sub
                            ElseIf rGate = "0" Then
                                'Gate (0) - Search For Code
                                Dim StrExpr As String = ""
                                ' Gate 0 checks that the code belongs to the unit; both must
                                ' match the same row.
                                StrExpr = "code = '" & Replace(rCode, "'", "''") & "' AND unit = '" & Replace(rUnit, "'", "''") & "'"
                                ' The filter needs code and unit on the same row, so a code stored
                                ' under another unit is answered INVALID.
                                report_code_row = Me.KeypadDataSet.codes.Select(StrExpr)
                                If report_code_row.Length > 0 Then
                                    ' Send to Codice
                                    Try
                                        myConnection.Open()
                                        ' The reply carries only code, location and VALID or
                                        ' INVALID. No response row is removed and nothing
                                        ' changes locally.
                                        strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `location`, `message`,  `sysman_index`) VALUES (@code, @location, 'VALID', NULL);"
                                        sqlCmd = New MySqlCommand(strQuery, myConnection)
                                        sqlCmd.Parameters.AddWithValue("@code", rCode)
                                        ' location is filled from rGate, which on this path is the
                                        ' text 0.
                                        sqlCmd.Parameters.AddWithValue("@location", rGate)
                                        sqlDR = sqlCmd.ExecuteReader()
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        End If
                                    Catch ex As Exception
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                    End Try
                                Else
                                    '// Code Denied
                                    ' Send to Codice that denied.
                                    Try
                                        myConnection.Open()
                                        ' The INVALID reply has the same columns as the VALID one;
                                        ' the two differ only in their message.
                                        strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `location`, `message`,  `sysman_index`) VALUES (@code, @location, 'INVALID', NULL);"
                                        sqlCmd = New MySqlCommand(strQuery, myConnection)
                                        sqlCmd.Parameters.AddWithValue("@code", rCode)
                                        sqlCmd.Parameters.AddWithValue("@location", rGate)
                                        sqlDR = sqlCmd.ExecuteReader()
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex As Exception
                                                End Try
                                            End If
                                        End If
                                    Catch ex As Exception
                                        If Not (sqlDR Is Nothing) Then
                                            If Not sqlDR.IsClosed Then
                                                Try
                                                    sqlDR.Close()
                                                    sqlDR.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                        If Not (myConnection Is Nothing) Then
                                            If Not (myConnection.State = ConnectionState.Closed) Then
                                                Try
                                                    myConnection.Close()
                                                    myConnection.Dispose()
                                                Catch ex2 As Exception
                                                End Try
                                            End If
                                        End If
                                    End Try
                                End If
                                If Not (sqlDR Is Nothing) Then
                                    If Not sqlDR.IsClosed Then
                                        Try
                                            sqlDR.Close()
                                            sqlDR.Dispose()
                                        Catch ex2 As Exception
                                        End Try
                                    End If
                                End If
                                If Not (myConnection Is Nothing) Then
                                    If Not (myConnection.State = ConnectionState.Closed) Then
                                        Try
                                            myConnection.Close()
                                            myConnection.Dispose()
                                        Catch ex2 As Exception
                                        End Try
                                    End If
                                End If
                                ' Gate 0 ends here without touching remoteCode, the relay bytes or
                                ' any local table.
                                Exit Sub
                            End If


                            '// Enable the .mdb database process.
                            '// Used to activate any client that has connected to a generic hardware device before enabling codice via the database.
                            Try
                                ' When codice_enable_all is set, a code found in keypad.mdb
                                ' with Codice_enabled False is switched on at first use
                                ' instead of being denied, and the deny check below is
                                ' skipped.
                                If (Me.GarnoNorSettingsDataSet.Settings.Rows(0)("codice_enable_all") = True) Then
                                    ' Errors in the keypad lookup are caught here and never reach
                                    ' the deny check. The GoTo after this Try jumps past the deny
                                    ' check in every case.
                                    Try
                                        ' This step reads and writes the keypad database directly
                                        ' through SQLite, not through KeypadDataSet, and reloads
                                        ' codes afterwards.
                                        Dim connectionString2 As String = My.Settings.keypadConnectionString
                                        ' The queries take positional ? placeholders. The name
                                        ' passed to AddWithValue is only a label.
                                        Dim sqlQuery2 As String = "SELECT * FROM codes WHERE code = ?;"
                                        ' The UPDATE sets the flag on every row with this code,
                                        ' not only on the row that was read.
                                        Dim sqlQuery3 As String = "UPDATE codes SET codice_enabled = ? WHERE code = ?"
                                        ' The nested Using blocks dispose the reader, command and
                                        ' connection even when a GoTo leaves them early.
                                        Using myConnection2 As SqliteConnection = New SqliteConnection(connectionString2)
                                            myConnection2.Open()
                                            Using myCommand2 As SqliteCommand = New SqliteCommand(sqlQuery2, myConnection2)
                                                ' rCode is bound as received, so the stored code
                                                ' must be in exactly that form to be found.
                                                myCommand2.Parameters.AddWithValue("@Code", rCode)
                                                ' HasRows is False when the code is not in the
                                                ' keypad database. The block then does nothing, and
                                                ' the GoTo below still skips the deny check.
                                                Using myReader2 As SqliteDataReader = myCommand2.ExecuteReader()
                                                    'check to see if we have any rows and read in the values
                                                    If myReader2.HasRows Then
                                                        ' Only the first matching row is examined.
                                                        myReader2.Read() '/* This row will read the first Row found. */
                                                        ' GetValues copies only as many columns as the array
                                                        ' holds, 24 here. Codice_enabled, unit and name must
                                                        ' therefore sit within the first 24 columns of
                                                        ' codes, or the indexed lookups below fail.
                                                        Dim ItemArray(23) As Object '/* ItemArray is just a variable name of No Significance */
                                                        myReader2.GetValues(ItemArray)

                                                        ' An already enabled code needs no update and goes
                                                        ' straight on.
                                                        If ItemArray(myReader2.GetOrdinal("Codice_enabled")) = True Then
                                                            ' A code that is already enabled skips the update
                                                            ' and the log entry and goes straight on to the
                                                            ' board check.
                                                            GoTo continueprocess
                                                        End If
                                                        ' rUnit and rName are taken from the stored record
                                                        ' for the log entry.
                                                        rUnit = ItemArray(myReader2.GetOrdinal("unit")).ToString
                                                        rName = ItemArray(myReader2.GetOrdinal("name")).ToString

                                                        ' The ? marks bind parameters by position, not by name.
                                                        ' The values must be added in the order of the ?
                                                        ' marks: the flag first, then the code.
                                                        Using updateNew2 As New SqliteCommand(sqlQuery3, myConnection2)
                                                            updateNew2.Parameters.AddWithValue("@Codice_enabled", True)
                                                            updateNew2.Parameters.AddWithValue("@Code", rCode)
                                                            updateNew2.ExecuteNonQuery()
                                                            updateNew2.ExecuteNonQuery()
                                                        End Using

                                                        ' Reloads codes so the in-memory table holds the new
                                                        ' Codice_enabled value.
                                                        Me.CodesTableAdapter.Fill(KeypadDataSet.codes)

                                                        msg_flg2 = 0
                                                        ' The 'Codice Activated' entry is written only when
                                                        ' the flag was off and has just been switched on.
                                                        msglog("", "", "", rUnit, rName, rCode, "GarnoNor", "Codice Activated")
                                                    End If

                                                    myReader2.Close()
                                                    myConnection2.Close()
                                                    myConnection2.Dispose()
                                                End Using
                                            End Using
                                        End Using
                                    Catch ex As Exception
                                        ' Errors here are only logged; the jump below still
                                        ' lets the code continue to the board check.
                                        If Not disable_error_msgs Then
                                            msg_flg2 = 2
                                            msglog("", "", "", "", "", "", "Codice", "Tenant Data Error 6")
                                        End If
                                    End Try

                                    ' This GoTo runs whether the code was found, already enabled,
                                    ' activated or failed. With codice_enable_all set, no code is
                                    ' ever denied here.
                                    GoTo continueprocess
                                End If

                                ' Check for Codice Enable.  If False then deny
                                Dim strExpr As String = "code = '" & Replace(rCode, "'", "''") & "'"
                                ' Codes with no local row are not denied here; they go on to
                                ' the board check.
                                Dim enabledRows As DataRow() = Me.KeypadDataSet.codes.Select(strExpr)
                                If enabledRows.Length > 0 Then
                                    ' CopyToDataTable is called only when there is a match, since
                                    ' it throws on an empty array. Only the first match is used.
                                    Dim dtNew_codes As DataTable = enabledRows.CopyToDataTable()
                                    ' Only a False flag denies the code; True passes on to the
                                    ' board check.
                                    If dtNew_codes.Rows(0).Item("Codice_enabled") = False Then
                                        ' The reply and the response-row delete use the unit
                                        ' and name stored locally, not the values in the
                                        ' request.
                                        rName = dtNew_codes.Rows(0).Item("name")
                                        rUnit = dtNew_codes.Rows(0).Item("unit")
                                        ' Send to Codice that denied.
                                        msg_flg2 = 0
                                        ' The denial is logged before the reply is sent, so the
                                        ' entry exists even if the reply fails.
                                        msglog("", "", "", rUnit, rName, rCode, "Codice", "Codice Denied")
                                        Try
                                            ' The deny reply carries the stored name and unit,
                                            ' with the gate from the request as location.
                                            myConnection.Open()
                                            strQuery = "INSERT INTO `" & codiceTable & "_response` (`code`, `name`, `unit`, `location`, `message`,  `sysman_index`) VALUES (@code, @name, @unit, @location, 'Codice Denied', NULL);"
                                            sqlCmd = New MySqlCommand(strQuery, myConnection)
                                            sqlCmd.Parameters.AddWithValue("@code", rCode)
                                            sqlCmd.Parameters.AddWithValue("@name", rName)
                                            sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                            sqlCmd.Parameters.AddWithValue("@location", rGate)
                                            sqlDR = sqlCmd.ExecuteReader()
                                            If Not (sqlDR Is Nothing) Then
                                                If Not sqlDR.IsClosed Then
                                                    Try
                                                        sqlDR.Close()
                                                        sqlDR.Dispose()
                                                    Catch ex As Exception
                                                    End Try
                                                End If
                                            End If
                                            If Not (myConnection Is Nothing) Then
                                                If Not (myConnection.State = ConnectionState.Closed) Then
                                                    Try
                                                        myConnection.Close()
                                                        myConnection.Dispose()
                                                    Catch ex As Exception
                                                    End Try
                                                End If
                                            End If
                                        Catch ex As Exception
                                            If Not (sqlDR Is Nothing) Then
                                                If Not sqlDR.IsClosed Then
                                                    Try
                                                        sqlDR.Close()
                                                        sqlDR.Dispose()
                                                    Catch ex2 As Exception
                                                    End Try
                                                End If
                                            End If
                                            If Not (myConnection Is Nothing) Then
                                                If Not (myConnection.State = ConnectionState.Closed) Then
                                                    Try
                                                        myConnection.Close()
                                                        myConnection.Dispose()
                                                    Catch ex2 As Exception
                                                    End Try
                                                End If
                                            End If
                                            If Not disable_error_msgs Then
                                                msg_flg2 = 2
                                                msglog("", "", "", "", "", "", "Codice", "Tenant Data Error 7")
                                            End If
                                            ' A failed deny reply ends the tick; remoteCode stays
                                            ' unset and the response row is kept.
                                            Exit Sub
                                        End Try
                                        Try
                                            myConnection.Open()
                                            strQuery = "DELETE FROM " & codiceTable & "_response WHERE unit = @unit ORDER BY sysman_index ASC LIMIT 1"
                                            sqlCmd = New MySqlCommand(strQuery, myConnection)
                                            sqlCmd.Parameters.AddWithValue("@unit", rUnit)
                                            sqlDR = sqlCmd.ExecuteReader()
                                            If Not (sqlDR Is Nothing) Then
                                                If Not sqlDR.IsClosed Then
                                                    Try
                                                        sqlDR.Close()
                                                        sqlDR.Dispose()
                                                    Catch ex As Exception
                                                    End Try
                                                End If
                                            End If
                                            If Not (myConnection Is Nothing) Then
                                                If Not (myConnection.State = ConnectionState.Closed) Then
                                                    Try
                                                        myConnection.Close()
                                                        myConnection.Dispose()
                                                    Catch ex As Exception
                                                    End Try
                                                End If
                                            End If
                                        Catch ex As Exception
                                            If Not (sqlDR Is Nothing) Then
                                                If Not sqlDR.IsClosed Then
                                                    Try
                                                        sqlDR.Close()
                                                        sqlDR.Dispose()
                                                    Catch ex3 As Exception
                                                    End Try
                                                End If
                                            End If
                                            If Not (myConnection Is Nothing) Then
                                                If Not (myConnection.State = ConnectionState.Closed) Then
                                                    Try
                                                        myConnection.Close()
                                                        myConnection.Dispose()
                                                    Catch ex3 As Exception
                                                    End Try
                                                End If

                                            End If

                                            ' A failed response-row delete also ends the tick,
                                            ' after the deny reply has been written.
                                            Exit Sub
                                        End Try
                                        ' A denied code ends the tick without reaching
                                        ' remoteCode.
                                        Exit Sub
                                    End If
                                End If
' continueprocess is where both GoTo jumps above land. After it the Using block for myConnection
' ends and the board check follows.
continueprocess:
                            Catch ex2 As Exception
                                'There was an issue with a date or the information was partial and did not copy over
                                If Not disable_error_msgs Then
                                    ' A failure anywhere in this block is logged and the
                                    ' connection released. Flow then continues to the board
                                    ' check below.
                                    msg_flg2 = 2
                                    msglog("", "", "", "", "", "", "Codice", "SQL Query Timer section 8")
                                End If


                                ' Only sqlDR and myConnection are released here. The SQLite
                                ' objects have already been disposed by their Using blocks.
                                If Not (sqlDR Is Nothing) Then
                                    If Not sqlDR.IsClosed Then
                                        Try
                                            sqlDR.Close()
                                            sqlDR.Dispose()
                                        Catch ex As Exception
                                        End Try
                                    End If
                                End If
                                If Not (myConnection Is Nothing) Then
                                    If Not (myConnection.State = ConnectionState.Closed) Then
                                        Try
                                            myConnection.Close()
                                            myConnection.Dispose()
                                        Catch ex As Exception
                                        End Try
                                    End If
                                End If
                            End Try
                        End Using

                        ' The board named by rGate is looked up in KP_Boards.mdb to decide
                        ' whether an exit check applies.
                        Dim connectionString3 As String = My.Settings.KP_BoardsConnectionString
                        ' rGate is still unpadded at this point, and it is bound to the single ?
                        ' placeholder.
                        Dim sqlQuery As String = "SELECT * FROM Boards WHERE Board = ?;"

                        ' This SQLite connection stays open through the OnSite lookup because its
                        ' reader is used again for the board's Name ordinal in the blocked-exit
                        ' log.
                        Using myConnection4 As SqliteConnection = New SqliteConnection(connectionString3)
                            myConnection4.Open()
                            Using myCommand As SqliteCommand = New SqliteCommand(sqlQuery, myConnection4)
                                myCommand.Parameters.AddWithValue("@Board", rGate)
                                Using myReader As SqliteDataReader = myCommand.ExecuteReader()
                                    'check to see if we have any rows and read in the values
                                    If myReader.HasRows Then
                                        ' Only the first Boards row with this Board value is
                                        ' examined.
                                        myReader.Read() '/* This row will read the first Row found. */
                                        ' As in the enable step, only the first 24 Boards
                                        ' columns are copied, so EntryExit and Name must be
                                        ' among them.
                                        Dim ItemArray(23) As Object '/* ItemArray is just a variable name of No Significance */
                                        myReader.GetValues(ItemArray)

                                        ' The on-site check runs only for boards whose
                                        ' EntryExit text contains "Exit". Any other board, or
                                        ' an rGate with no Boards row, goes straight to
                                        ' remoteCode.
                                        If ItemArray(myReader.GetOrdinal("EntryExit")).ToString.Contains("Exit") Then
                                            '// Check and see if the object is present in the database
                                            Try

                                                ' The OnSite lookup uses the keypad database, on a
                                                ' separate connection from the Boards one still open
                                                ' around it.
                                                Dim connectionString4 As String = My.Settings.keypadConnectionString
                                                ' rCodeLocal holds the space-padded form only for
                                                ' this lookup; rCode itself is padded with X later.
                                                Dim rCodeLocal As String
                                                ' Codes are left-padded with spaces to ten
                                                ' characters before the OnSite lookup, so "1234"
                                                ' becomes six spaces followed by "1234". Codes of
                                                ' ten or more characters, and an empty code, fall to
                                                ' Case Else and are used as they are.
                                                Select Case rCode.Length
                                                    Case 1
                                                        ' Worked case: a three-character code such as 789
                                                        ' gets seven spaces, ten characters in all.
                                                        rCodeLocal = "         " + rCode
                                                    Case 2
                                                        rCodeLocal = "        " + rCode
                                                    Case 3
                                                        rCodeLocal = "       " + rCode
                                                    Case 4
                                                        rCodeLocal = "      " + rCode
                                                    Case 5
                                                        rCodeLocal = "     " + rCode
                                                    Case 6
                                                        rCodeLocal = "    " + rCode
                                                    Case 7
                                                        rCodeLocal = "   " + rCode
                                                    Case 8
                                                        rCodeLocal = "  " + rCode
                                                    Case 9
                                                        rCodeLocal = " " + rCode
                                                    Case Else
                                                        rCodeLocal = rCode
                                                End Select

                                                ' Any OnSite row with this code counts as present;
                                                ' none of its columns are read.
                                                Dim sqlQuery2 As String = "SELECT * FROM OnSite WHERE code = ?;"

                                                Using myConnection2 As SqliteConnection = New SqliteConnection(connectionString4)
                                                    myConnection2.Open()
                                                    Using myCommand2 As SqliteCommand = New SqliteCommand(sqlQuery2, myConnection2)
                                                        ' The padded code is bound to the single ?, so
                                                        ' OnSite codes must be stored in this space-padded
                                                        ' ten-character form to match.
                                                        myCommand2.Parameters.AddWithValue("@Code", rCodeLocal)
                                                        Using myReader2 As SqliteDataReader = myCommand2.ExecuteReader()
                                                            'check to see if we have any rows and read in the values
                                                            If Not myReader2.HasRows Then
                                                                ' A code with no OnSite row is refused at an exit.
                                                                ' processingRemoteCode is set and the blocked exit
                                                                ' is logged, but remoteCode stays unset.
                                                                msg_flg2 = 0
                                                                processingRemoteCode = True
                                                                msglog("", "", "", "", "", rCode, "Codice " & rGate & " - " & ItemArray(myReader.GetOrdinal("Name")).ToString, "Codice Exit Blocked")
                                                                ' Each reader and connection is closed by hand
                                                                ' before the GoTo. The Using blocks also dispose
                                                                ' them as the jump leaves them.
                                                                myReader2.Close()
                                                                myConnection2.Close()
                                                                myConnection2.Dispose()
                                                                myReader.Close()
                                                                myConnection4.Close()
                                                                myConnection4.Dispose()
                                                                ' The jump lands past the X padding, so rCode and
                                                                ' rGate keep their unpadded values and remoteCode is
                                                                ' not raised.
                                                                GoTo ContinueExit

                                                            End If
                                                            ' A code that has an OnSite row passes and goes on
                                                            ' to the padding below.
                                                            myReader2.Close()
                                                            myConnection2.Close()
                                                            myConnection2.Dispose()

                                                        End Using
                                                    End Using
                                                End Using
                                            Catch ex As Exception
                                                ' An error during the OnSite lookup is only logged.
                                                ' It does not block the exit, and the code still
                                                ' reaches the remoteCode step below.
                                                If Not disable_error_msgs Then
                                                    msg_flg2 = 2
                                                    msglog("", "", "", "", "", "", "Codice", "Onsite Check Error 1")
                                                End If

                                            End Try
                                        End If

                                    End If

                                    ' This close covers boards that are not exits and rGate values
                                    ' with no Boards row.
                                    myReader.Close()
                                    myConnection4.Close()
                                    myConnection4.Dispose()
                                End Using
                            End Using
                        End Using
                        ' Same padding as the standard path: "1234" becomes "XXXXXX1234", and
                        ' a one-character gate "5" becomes "X5".
                        remoteCode = True
                        ' Unlike the standard path, remoteCode here is raised only after the
                        ' enable and board checks have let the code through.
                        Select Case Len(rCode)
                            Case 0
                                rCode = "XXXXXXXXXX"
                            Case 1
                                rCode = "XXXXXXXXX" & rCode
                            Case 2
                                rCode = "XXXXXXXX" & rCode
                            Case 3
                                rCode = "XXXXXXX" & rCode
                            Case 4
                                rCode = "XXXXXX" & rCode
                            Case 5
                                rCode = "XXXXX" & rCode
                            Case 6
                                rCode = "XXXX" & rCode
                            Case 7
                                rCode = "XXX" & rCode
                            Case 8
                                rCode = "XX" & rCode
                            Case 9
                                rCode = "X" & rCode
                            Case 10
                                rCode = rCode
                        End Select
                        Select Case Len(rGate)
                            Case 0
                                rGate = "XX"
                            Case 1
                                rGate = "X" & rGate
                            Case 2
                                rGate = rGate
                        End Select
' ContinueExit marks the end of handling for this request on every path that did not exit earlier.
ContinueExit:
                    End If
                End If
            Catch ex As Exception
                If Not disable_error_msgs Then
                    msg_flg2 = 2
                    ' Errors outside the inner handlers show the full exception in a modal
                    ' box. The shared dbCon is then closed, not the per-request connection.
                    MsgBox("Full Error Details:" + vbCrLf + vbCrLf + ex.ToString, MsgBoxStyle.Critical, "Error in SQL Query Timer section 9")
                    ' The log entry is written only after the message box has been closed.
                    msglog("", "", "", "", "", "", "Codice", "SQL Query Timer section 9")
                End If
                If Not (sqlDR Is Nothing) Then
                    If Not sqlDR.IsClosed Then
                        Try
                            sqlDR.Close()
                            sqlDR.Dispose()
                        Catch ex2 As Exception
                        End Try
                    End If
                End If
                ' dbCon is the standard path's shared connection. myConnection has already been
                ' disposed by its Using block by the time an error escapes it.
                If Not (dbCon Is Nothing) Then
                    If Not (dbCon.State = ConnectionState.Closed) Then
                        Try
                            dbCon.Close()
                            dbCon.Dispose()
                        Catch ex2 As Exception
                        End Try
                    End If
                End If
            End Try
        End If
    End Sub

End Class
