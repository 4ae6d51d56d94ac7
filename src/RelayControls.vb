''' <summary>
''' Board status and relay control screen. It decodes relay state bytes into the grid and labels,
''' packs chosen commands into per-board bytes, and sets holiday relay bytes on Done.
''' </summary>
Public Class RelayControls
    ''' <summary>
    ''' Holds 0 or 1 and chooses which of &amp;HC0 and &amp;HCC the next refresh sends.
    ''' </summary>
    Private ttoggle As Byte
    ''' <summary>
    ''' 0 after going off-line, 1 once a refresh pass has run. It gates the On-Line status.
    ''' </summary>
    Private poll_cnt As Byte

    Private Sub RelayControls_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing leaves command_byte at &HC0, one of the two values the refresh alternates
        ' between.
        command_byte = &HC0&
    End Sub
    Private Sub RelayControls_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The main window's status row itself, so that a save here leaves its copy saveable.
        Me.KplogdbDataSet = Form1.log_DataSet
        Me.RelaysTableAdapter.Fill(Me.KP_BoardsDataSet.Relays)
        Me.BoardsTableAdapter.Fill(Me.KP_BoardsDataSet.Boards)
        Me.SettingsTableAdapter.Fill(Me.GarnoNorSettingsDataSet.Settings)
        Me.SysManTableAdapter.Fill(Me.GarnoNorSettingsDataSet.SysMan)
        Try
            ' Row i of the grid, the binding source and the Boards table are treated as the same
            ' board. This holds only while the grid is unsorted and unfiltered.
            For i = 0 To BoardsBindingSource.Count - 1  'this loop is to set all of the relay states to '?' when the database loads
                Me.BoardsDataGridView.Rows(i).Cells("status").Value = "   ?   "
                ' A null Active value throws here. That skips straight to the Catch, so no relay
                ' states are filled.
                If Me.KP_BoardsDataSet.Boards.Rows(i)("Active") = False Then
                    Me.BoardsDataGridView.Rows(i).Cells("status").Value = "DISABLED"
                End If
            Next
            command_byte = &HCC&    'this command is the 'what' command. it asks if a board is on-line and the results will get looked at in the board data comparing it to the byte command.
            For ii = 0 To BoardsBindingSource.Count - 1
                Dim byablk As Byte
                Dim byablk2 As Byte
                ' The load view decodes the last command bytes saved in controls_status, not live
                ' states. Column ii+1 belongs to grid row ii. Example: &H34 shows relay 1 as
                ' "Closed" (4) and relay 2 as "On" (&H30).
                byablk = Form1.GarnoNorSettingsDataSet.controls_status.Rows(0)(ii + 1) And 15   'so lets get down to business.my program has to do it a byte at a time instead of just a 'get count of back counts' for instance.
                byablk2 = Form1.GarnoNorSettingsDataSet.controls_status.Rows(0)(ii + 1) And 240
                Select Case byablk
                    Case &HE  'so we look for an 14. it is the timer to close
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Timer: Closed"
                    Case &H7  'so we look for an 7. it is the timer to open
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Timer: Open"
                    Case &H4  'so we look for an 4 it is the relay close code
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Closed"
                    Case &H3  'so we look for an 3.
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Held Open"
                    Case &H2  'so we look for an 2.
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Open Once"
                    Case &H5  'so we look for an 5. it is the Badge Manufacturers is area closed code
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Area Closed"
                    Case &H6  'so we look for an 6. it is the Latch Code
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Latch code"
                End Select
                Select Case byablk2
                    Case &HE0  'so we look for an E0 it is the timer to turn off secondary relay
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay2State").Value = "Timer: Off"
                    Case &H70  'so we look for an 70 it is the timer to turn on secondary relay
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay2State").Value = "Timer: On"
                    Case &H40  'so we look for an 40 it is the manual off secondary relay
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay2State").Value = "Off"
                    Case &H30  'so we look for an 30 it is the timer on secondary relay
                        Me.BoardsDataGridView.Rows(ii).Cells("Relay2State").Value = "On"
                End Select
            Next
            Dim smrr1 As Object
            ' Slots 33 and 34 are compared whole, without a nibble mask.
            smrr1 = Form1.GarnoNorSettingsDataSet.controls_status.Rows(0)(33)
            Select Case smrr1
                Case &HE
                    smr1_stat_label.Text = "Timer: Closed"
                Case &H5
                    smr1_stat_label.Text = "Timer: Open"
                Case &H4
                    smr1_stat_label.Text = "Closed"
                Case &H3
                    smr1_stat_label.Text = "Held Open"
                Case &H2
                    smr1_stat_label.Text = "Open Once"
            End Select
            Dim smrr2 As Object
            smrr2 = Form1.GarnoNorSettingsDataSet.controls_status.Rows(0)(34)
            Select Case smrr2
                Case &HE
                    smr2_stat_label.Text = "Timer: Closed"
                Case &H5
                    smr2_stat_label.Text = "Timer: Open"
                Case &H4
                    smr2_stat_label.Text = "Closed"
                Case &H3
                    smr2_stat_label.Text = "Held Open"
                Case &H2
                    smr2_stat_label.Text = "Open Once"
            End Select
            Me.BoardsDataGridView.Focus()
        Catch ex As Exception
            ' A load failure is logged with the same "Relay Cmd Error" text as command failures.
            msg_flg2 = 0
            Form1.msglog("", "", "", "", "", "", "GarnoNor", "Relay Cmd Error")
        End Try
    End Sub
    Private Sub Apply_BTN_Click(sender As Object, e As EventArgs) Handles Apply_BTN.Click
        ' &HEE in command_byte, or a database update in progress, blocks Apply before anything is
        ' queued.
        If (command_byte = &HEE) Or (db_udating_flg = True) Then
            MsgBox("System Busy, Try again.")
            Exit Sub
        End If
        If holiday_ctl = True Then
            MsgBox("The System is in 'Holiday Mode', Edit Holidays if you wish to use Relay Controls.")
            Exit Sub
        End If
        ' This spins on the UI thread and never yields. The click only returns once r_cmd_pending
        ' is cleared by code running outside this thread.
        Do 'wait until cmd pending is free then a message gets added to the que
        Loop Until r_cmd_pending = 0
        Try
            Me.Apply_BTN.Enabled = False
            Me.Apply_BTN.BackColor = Color.LightGray
            msg_flg2 = 0
            ' Each board's byte holds two commands: relay 1 in the low nibble is assigned with =,
            ' then relay 2 in the high nibble is added with +=. The relay 1 assignment resets the
            ' byte, so relay 2 must come second. Example: Hold Open (&H3) plus relay 2 Timers Off
            ' (&H40) gives &H43. With nothing selected it is &HD plus &HD0, which gives &HDD. The
            ' slot comes from Val(Board), not from r, so Board numbers must be 1 to 32 to be
            ' copied out below.
            For r = 0 To BoardsBindingSource.Count - 1  'this loop is getting relay commands for r1 and r2 arranging them into one byte and then adding that byte to the relay command byte
                Dim smrr1 As Object
                smrr1 = Me.KP_BoardsDataSet.Boards.Rows(r)("R1 command")   'for relay 1 command
                ' The placeholder text has five leading spaces. It must match the combo Items
                ' exactly, or it falls through to Else, which sends the same &HD.
                If smrr1 = "     SELECT COMMAND" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) = &HD&
                ElseIf smrr1 = "Normal" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) = &HE&
                    Form1.msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(r)("Name") + " Relay 1", "Relay Cmd - Normal")
                    ' The status flag name uses the grid row position plus 1, not the Board
                    ' number. Row 0 maps to "g1".
                    Dim lighte As Byte = r + 1
                    Dim texte As String = lighte.ToString
                    Me.KplogdbDataSet.status.Rows(0)("g" + texte) = False
                    Dim q As Integer
                    For q = 1 To 32
                        Dim texte1 As String = "g" + q.ToString
                        If Me.KplogdbDataSet.status.Rows(0)(texte1) = True Then
                            gate_status1 = True
                            Me.KplogdbDataSet.status.Rows(0)("gate_stat") = True
                            Exit For
                        End If
                    Next
                    ' When the For loop runs to the end without Exit For, q finishes at 33. A
                    ' value above 32 therefore means no g1 to g32 flag is set.
                    If q > 32 Then
                        gate_status1 = False
                        Me.KplogdbDataSet.status.Rows(0)("gate_stat") = False
                    End If
                    ' The status row is saved straight away, before the command bytes are copied
                    ' out below.
                    Me.Validate()
                    Me.StatusBindingSource.EndEdit()
                    Me.StatusTableAdapter1.Update(Me.KplogdbDataSet.status)
                ElseIf smrr1 = "Open Once" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) = &H2&
                    Form1.msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(r)("Name") + " Relay 1", "Relay Cmd - Open")
                ElseIf smrr1 = "Hold Open" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) = &H3&
                    Form1.msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(r)("Name") + " Relay 1", "Relay Cmd - Hold")
                    Dim lighte As Byte = r + 1
                    Dim texte As String = lighte.ToString
                    Me.KplogdbDataSet.status.Rows(0)("g" + texte) = True
                    gate_status1 = True
                    Me.KplogdbDataSet.status.Rows(0)("gate_stat") = True
                    Me.Validate()
                    Me.StatusBindingSource.EndEdit()
                    Me.StatusTableAdapter1.Update(Me.KplogdbDataSet.status)
                ElseIf smrr1 = "Timers Off" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) = &H4&
                    Form1.msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(r)("Name") + " Relay 1", "Relay Cmd - Timer Off")
                ElseIf smrr1 = "Area Closed" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) = &H5&
                    Form1.msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(r)("Name") + " Relay 1", "Relay Cmd - Area Closed")
                Else
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) = &HD&
                End If
                ' msg_flg2 is cleared before each msglog call, as at every other call site in this
                ' form.
                msg_flg2 = 0
                Dim smrr2 As Object
                smrr2 = Me.KP_BoardsDataSet.Boards.Rows(r)("R2 command")   'for relay 2 command
                If smrr2 = "     SELECT COMMAND" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) += &HD0&
                ElseIf smrr2 = "Open Once" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) += &H20&
                    Form1.msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(r)("Name") + " Relay 2", "Relay Cmd - Open")
                ElseIf smrr2 = "Timers Off" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) += &H40&
                    Form1.msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(r)("Name") + " Relay 2", "Relay Cmd - Timer Off")
                ElseIf smrr2 = "Hold Open" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) += &H30&
                    Form1.msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(r)("Name") + " Relay 2", "Relay Cmd - Hold")
                ElseIf smrr2 = "Normal" Then
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) += &HE0&
                    Form1.msglog("", "", "", "", "", "", Me.KP_BoardsDataSet.Boards.Rows(r)("Name") + " Relay 2", "Relay Cmd - Normal")
                Else
                    relay_command_byte_array(Val(Me.KP_BoardsDataSet.Boards.Rows(r)("Board"))) += &HD0&
                End If
                ' Both combos go back to the placeholder so the next Apply sends no-change for
                ' this board unless a command is picked again.
                Me.BoardsDataGridView.Rows(r).Cells("Relay1Command").Value = "     SELECT COMMAND"   'clear the command selection because the command has already been sent
                Me.BoardsDataGridView.Rows(r).Cells("Relay2Command").Value = "     SELECT COMMAND"
            Next
            msg_flg2 = 0
            ' The two extra relays use slots 33 and 34 and only the low nibble value. Their combo
            ' lists have no "Area Closed", so typed text falls into Case Else.
            Select Case smr1_select.Text
                Case "     SELECT COMMAND"
                    relay_command_byte_array(33) = &HD&
                Case "Normal"
                    Form1.msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r1_Name"), "Relay Cmd - Normal") 'runs the sub to log the alarm or door img
                    relay_command_byte_array(33) = &HE&
                Case "Open Once"
                    Form1.msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r1_Name"), "Relay Cmd - Open") 'runs the sub to log the alarm or door img
                    relay_command_byte_array(33) = &H2&
                Case "Hold Open"
                    Form1.msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r1_Name"), "Relay Cmd - Hold") 'runs the sub to log the alarm or door img
                    relay_command_byte_array(33) = &H3&
                Case "Timers Off"
                    Form1.msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r1_Name"), "Relay Cmd - Timer Off") 'runs the sub to log the alarm or door img
                    relay_command_byte_array(33) = &H4&
                Case Else
                    relay_command_byte_array(33) = &HD&
            End Select
            msg_flg2 = 0
            Select Case smr2_select.Text
                Case "     SELECT COMMAND"
                    relay_command_byte_array(34) = &HD&
                Case "Normal"
                    Form1.msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r2_Name"), "Relay Cmd - Normal") 'runs the sub to log the alarm or door img
                    relay_command_byte_array(34) = &HE&
                Case "Open Once"
                    Form1.msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r2_Name"), "Relay Cmd - Open") 'runs the sub to log the alarm or door img
                    relay_command_byte_array(34) = &H2&
                Case "Hold Open"
                    Form1.msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r2_Name"), "Relay Cmd - Hold") 'runs the sub to log the alarm or door img
                    relay_command_byte_array(34) = &H3&
                Case "Timers Off"
                    Form1.msglog("", "", "", "", "", "", Me.GarnoNorSettingsDataSet.Settings.Rows(0)("sm_r2_Name"), "Relay Cmd - Timer Off") 'runs the sub to log the alarm or door img
                    relay_command_byte_array(34) = &H4&
                Case Else
                    relay_command_byte_array(34) = &HD&
            End Select
            smr1_select.Text = "     SELECT COMMAND"
            smr2_select.Text = "     SELECT COMMAND"

            ' Columns 1 to 32 receive the board slots and 33 to 34 the two extra relays. Column 0
            ' is never written, and Load reads these same columns back.
            For i = 1 To 32
                Form1.GarnoNorSettingsDataSet.controls_status.Rows(0)(i) = relay_command_byte_array(i)
            Next
            Form1.GarnoNorSettingsDataSet.controls_status.Rows(0)(33) = relay_command_byte_array(33)
            Form1.GarnoNorSettingsDataSet.controls_status.Rows(0)(34) = relay_command_byte_array(34)
            Form1.Controls_statusBindingSource.EndEdit()
            Form1.Controls_statusTableAdapter.Update(Form1.GarnoNorSettingsDataSet.controls_status)

            ' Setting &HCE also pauses the grid refresh in the timer. The interval drops to 1 s so
            ' the next tick comes sooner than the 5 s refresh delay.
            command_byte_holder = &HCE&
            command_byte = &HCE&
            ' The timer has to be turned back on here because any grid cell click stops it.
            relay_data_timer.Enabled = True
            relay_data_timer.Interval = 1000
            Me.BoardsDataGridView.Focus()
        Catch ex As Exception
            msg_flg2 = 0
            Form1.msglog("", "", "", "", "", "", "GarnoNor", "Relay Cmd Error")
        End Try
    End Sub
    Private Sub relay_data_timer_Tick(sender As Object, e As EventArgs) Handles relay_data_timer.Tick
        ' This following code is cause the read statuses to be put into the 'Relay State' and the ?s are put into the grid slot
        Try
            If online = True Then
                Me.sm_status1.Text = "On-Line"
                Me.sm_status2.Text = "On-Line"
            Else
                Me.sm_status1.Text = "Off-Line"
                Me.sm_status2.Text = "Off-Line"
                ' Resetting poll_cnt makes the first refresh after reconnecting show all boards
                ' Off-Line again.
                poll_cnt = 0
                Exit Sub
            End If
            ' A pending single-relay command is written back into command_byte on every tick until
            ' r_cmd_pending returns to 0. No grid refresh happens in the meantime.
            If r_cmd_pending <> 0 Then  'if there is a command pending
                command_byte = r_cmd_pending    'jump everything and fix on the next loop around. this is all because commands keep getting put in from other sources that bypass the overwrite
            Else
                ' While command_byte is &HCE, this screen leaves the grid alone and waits. Apply
                ' and done set &HCE, and code outside this form has to change it before any
                ' refresh happens.
                If command_byte <> &HCE& Then    'once the logging screen relay statuses are sent the next thing is to process the incoming relay statuses screen.
                    For ii = 0 To BoardsBindingSource.Count - 1
                        ' A board shows On-Line only when its byte is not &HFF and poll_cnt is
                        ' already 1. The first pass after going on-line therefore marks every
                        ' board Off-Line and sets poll_cnt to 1.
                        If relay_stat_byte_array(Me.KP_BoardsDataSet.Boards.Rows(ii)("Board")) <> &HFF And poll_cnt = 1 Then
                            Me.BoardsDataGridView.Rows(ii).Cells("status").Value = "On-Line"
                        Else
                            Me.BoardsDataGridView.Rows(ii).Cells("status").Value = "Off-Line"
                            poll_cnt = 1
                        End If
                        Dim byablk As Byte
                        Dim byablk2 As Byte
                        ' The nibble split is the same as in Load. Relay 2 labels differ, though,
                        ' and &H9 and &H20 are decoded only here.
                        byablk = relay_stat_byte_array(Me.KP_BoardsDataSet.Boards.Rows(ii)("Board")) And 15       'so lets get down to business. my program has to do it a byte at a time instead of just a 'look for a count of 45 for instance.
                        byablk2 = relay_stat_byte_array(Me.KP_BoardsDataSet.Boards.Rows(ii)("Board")) And 240
                        Select Case byablk
                            Case &HE  'so we look for an 14. it is the timer to close
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Timer: Closed"
                            Case &H7  'so we look for an 7. it is the timer to open
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Timer: Open"
                            Case &H4  'so we look for an 4 it is the relay close code
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Closed"
                            Case &H3  'so we look for an 3.
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Held Open"
                            Case &H2  'so we look for an 2.
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Open Once"
                            Case &H5  'so we look for an 5. it is the Badge Manufacturers is area closed code
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Area Closed"
                            Case &H6  'so we look for an 6. it is the Latch Code
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Latch code"
                            Case &H9  'so we look for an 9. it is the holiday code
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay1State").Value = "Holiday"
                        End Select
                        Select Case byablk2
                            Case &HE0  'so we look for an E0 it is the timer to turn off secondary relay
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay2State").Value = "Timer: Closed"
                            Case &H70  'so we look for an 70 it is the timer to turn on secondary relay
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay2State").Value = "Timer: Open"
                            Case &H40  'so we look for an 40 it is the manual off secondary relay
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay2State").Value = "Closed"
                            Case &H30  'so we look for an 30 it is the timer on secondary relay
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay2State").Value = "Held Open"
                            Case &H20  'so we look for an 20 it is the timer on secondary relay
                                Me.BoardsDataGridView.Rows(ii).Cells("Relay2State").Value = "Open Once"
                        End Select
                    Next
                    ' These two slots use a different label table from Load. Here &H5 shows
                    ' "Timer: Open", and &H9 shows "Holiday".
                    Select Case relay_stat_byte_array(33)
                        Case &HE
                            Me.smr1_stat_label.Text = "Timer: Closed"
                        Case &H2
                            Me.smr1_stat_label.Text = "Open Once"
                        Case &H3
                            Me.smr1_stat_label.Text = "Held Open"
                        Case &H4
                            Me.smr1_stat_label.Text = "Closed"
                        Case &H5
                            Me.smr1_stat_label.Text = "Timer: Open"
                        Case &H9
                            Me.smr1_stat_label.Text = "Holiday"
                    End Select
                    Select Case relay_stat_byte_array(34)
                        Case &HE
                            Me.smr2_stat_label.Text = "Timer: Closed"
                        Case &H2
                            Me.smr2_stat_label.Text = "Open Once"
                        Case &H3
                            Me.smr2_stat_label.Text = "Held Open"
                        Case &H4
                            Me.smr2_stat_label.Text = "Closed"
                        Case &H5
                            Me.smr2_stat_label.Text = "Timer: Open"
                        Case &H9
                            Me.smr2_stat_label.Text = "Holiday"
                    End Select
                    ' Each completed refresh swaps command_byte between &HC0 and &HCC. With the 5
                    ' s interval, each value is sent every other refresh.
                    If ttoggle = 1 Then
                        command_byte = &HC0&
                        ttoggle = 0
                    Else
                        command_byte = &HCC&
                        ttoggle = 1
                    End If
                    'the time is slow because I want to display every other time for a non-system busy condition.
                    relay_data_timer.Interval = 5000 '5 second delay
                End If
            End If
        Catch ex As Exception
            msg_flg2 = 0
            Form1.msglog("", "", "", "", "", "", "GarnoNor", "Relay Cmd Error")
        End Try
    End Sub
    Private Sub BoardsDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BoardsDataGridView.CellClick
        ' The refresh stays stopped after a cell click until Apply turns the timer back on. Until
        ' then the grid shows no new states.
        relay_data_timer.Enabled = False
    End Sub
    Private Sub smr1_select_SelectedIndexChanged(sender As Object, e As EventArgs) Handles smr1_select.SelectedIndexChanged
        Me.Apply_BTN.BackColor = Color.LightGreen
        Me.Apply_BTN.Enabled = True
    End Sub
    Private Sub smr2_select_SelectedIndexChanged(sender As Object, e As EventArgs) Handles smr2_select.SelectedIndexChanged
        Me.Apply_BTN.BackColor = Color.LightGreen
        Me.Apply_BTN.Enabled = True
    End Sub
    Private Sub RelaysDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles RelaysDataGridView.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Do 'wait until cmd pending is free then a message gets added to the que
        Loop Until r_cmd_pending = 0
        ' Column 3 is rOn and column 4 is rOff, in the order Relay_name, state, Column2, rOn,
        ' rOff. Reordering the columns changes which command a click sends.
        If e.ColumnIndex = 3 Then
            rec_pos = e.RowIndex.ToString
            Me.RelaysDataGridView.Rows(rec_pos).Cells("state").Value = "ON"
            r_board = Me.KP_BoardsDataSet.Relays.Rows(rec_pos)("board")
            r_relay = Me.KP_BoardsDataSet.Relays.Rows(rec_pos)("relay")
            ' r_cmd_pending is set as well as command_byte so the timer keeps reasserting &HD8
            ' until the command is taken.
            r_cmd_pending = &HD8&
            msg_flg2 = 0
            Form1.msglog("", "", "", "", "", "", Me.RelaysDataGridView.Rows(rec_pos).Cells("relay_name").Value, "Relay Cmd - ON")
            command_byte = &HD8&    'turn on
            Exit Sub
        End If
        If e.ColumnIndex = 4 Then
            rec_pos = e.RowIndex.ToString
            Me.RelaysDataGridView.Rows(rec_pos).Cells("state").Value = "OFF"
            r_board = Me.KP_BoardsDataSet.Relays.Rows(rec_pos)("board")
            r_relay = Me.KP_BoardsDataSet.Relays.Rows(rec_pos)("relay")
            r_cmd_pending = &HD9&
            msg_flg2 = 0
            Form1.msglog("", "", "", "", "", "", Me.RelaysDataGridView.Rows(rec_pos).Cells("relay_name").Value, "Relay Cmd - OFF")
            command_byte = &HD9&    'turn off
        End If
    End Sub
    Private Sub done_Click(sender As Object, e As EventArgs) Handles done.Click
        Dim i1 As Integer = 1
        ' The count stops at 2,000,000,001, which is below Integer.MaxValue (2,147,483,647), so
        ' the Integer does not overflow. The UI stays blocked for the whole loop.
        Do Until i1 > 2000000000
            i1 += 1
        Loop
        Try
            Do 'wait until cmd pending is free then a message gets added to the que
            Loop Until r_cmd_pending = 0
            ' This saves the Boards and Relays changes, including the command column values,
            ' before the holiday check.
            Me.rzonesBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.KP_BoardsDataSet)
            Dim i As Integer = 1
            Dim nn As Boolean = False
            ' Holidays row 0 holds 30 date and flag pairs. Column i is the date and column i+1 is
            ' its enable flag, for i = 1, 3, ... 59. Only the month, day and two-digit year are
            ' compared with today.
            Do
                If Form1.TZ_DataSet.Holidays.Rows(0)(i + 1) = True And Format(Form1.TZ_DataSet.Holidays.Rows(0)(i), "MMddyy") = Format(Today, "MMddyy") Then
                    Dim hhrh As Byte
                    Dim hhrr As Byte
                    If Form1.TZ_DataSet.Holidays.Rows(0)("alow_access") = True Then
                        ' The high nibble &HD0 is the same value Apply sends for relay 2 with
                        ' nothing selected. The low nibble is 4 here, and 9 in the other branch,
                        ' which the refresh shows as "Holiday". The two extra slots take only the
                        ' low value, 4 or 9.
                        hhrh = &HD4&
                        hhrr = 4
                    Else
                        hhrh = &HD9&
                        hhrr = 9
                    End If
                    For x As Integer = 1 To 32
                        relay_command_byte_array(x) = hhrh
                    Next
                    relay_command_byte_array(33) = hhrr
                    relay_command_byte_array(34) = hhrr
                    nn = True
                    ' While holiday_ctl is True, Apply refuses every relay command.
                    holiday_ctl = True
                    command_byte_holder = &HCE&
                    command_byte = &HCE&
                    Exit Do
                Else
                    ' This runs for every non-matching pair. Only the first one seen while
                    ' holiday_ctl is True writes the &HDE reset. A later matching pair still
                    ' overwrites it and exits.
                    If holiday_ctl = True Then
                        holiday_ctl = False
                        For x As Integer = 1 To 32
                            relay_command_byte_array(x) = &HDE&
                        Next
                        relay_command_byte_array(33) = &HE&
                        relay_command_byte_array(34) = &HE&
                        command_byte_holder = &HCE&
                        command_byte = &HCE&
                    End If
                End If
                i += 2
            Loop Until i > 60
            ' These two flags flip in opposite directions, so "Holiday Mode Active." and "Holiday
            ' Mode Inactive." are each logged once per change, not on every Done.
            If nn = True And holiday_master = False Then
                holiday_master = True
                non_holiday_master = False
                msg_flg2 = 0
                Form1.msglog("", "", "", "", "", "", "GarnoNor", "Holiday Mode Active.")
            End If
            If nn = False And non_holiday_master = False Then
                non_holiday_master = True
                holiday_master = False
                msg_flg2 = 0
                Form1.msglog("", "", "", "", "", "", "GarnoNor", "Holiday Mode Inactive.")
            End If
        Catch ex As Exception
            ' A failure shows the exception text, but the form still closes below.
            MsgBox(ex.ToString)
        End Try
        Me.Close()
    End Sub
    Private Sub BoardsDataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles BoardsDataGridView.MouseClick
        Me.Apply_BTN.BackColor = Color.LightGreen
        Me.Apply_BTN.Enabled = True
    End Sub

    Private Sub Holiday_edit_Click(sender As Object, e As EventArgs) Handles Holiday_edit.Click
        ' The Holidays screen opens for anyone only when the stored password field is empty.
        ' Otherwise logged_in must be 2.
        If Form1.GarnoNorSettingsDataSet.Settings.Rows(0)("password").ToString = "" Then
            Holidays.ShowDialog()
        Else
            If logged_in = 2 Then
                Holidays.ShowDialog()
            Else
                MsgBox("You must login as the Admin.")
            End If
        End If
    End Sub
End Class
