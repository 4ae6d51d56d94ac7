' Handles several Form1 actions: shutting down or hiding to the tray, taking dates from two
' pickers into the code editor, saving or discarding code edits, editing the status box, and
' importing a removable drive's log file into the event log table. The picker and status handlers
' share one pattern: they stop the MultiEdit, minute and hour timers, require selected grid rows
' in multi-edit mode, and set the DBchange_* flags that mark the record as changed. viewfile_Click
' pauses the file watcher and the QuickBooksTimer while it reads the log file, then turns one of
' them back on.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports System.IO
Imports System.IO.Ports
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A reboot request calls Application.Exit and then leaves the Sub, so the checks below do not
    ''' run.
    ''' </summary>
    Public Sub quit_Click(sender As Object, e As System.EventArgs) Handles Quit.Click 'shut down program
        If reboot Then
            Application.Exit()
            Exit Sub
        End If
        ' Only the "UFLASH" system type really exits. Any other type hides the form and leaves the
        ' program running behind the tray icon.
        If GarnoNorSettingsDataSet.Settings.Rows(0).Item("SysType") = "UFLASH" Then
            Const Message = "Are you sure you want to shut-down GarnoNor?"
            Const Button = MsgBoxStyle.YesNo
            Const Title = "Shut-down?"
            Dim Answer
            Answer = MsgBox(Message, Button, Title)
            ' Answering No does nothing, so the program keeps running.
            If Answer = MsgBoxResult.No Then 'If No Then
            Else 'if Yes Then
                If comm.IsOpen = True Then
                    ' RTS is dropped before the port is closed.
                    comm.RtsEnable = False
                    comm.Close()
                End If
                STAT_lab2 = "Shut Down"
                msg_flg2 = 0
                msglog("", "", "", "", "", "", "GarnoNor", "Program Shut Down")

                ' The tray icon is hidden and disposed before End, so no icon is left in the tray
                ' after the process stops.
                NotifyIcon.Visible = False
                NotifyIcon.Dispose()
                inprogress = False
                End
            End If
        Else
            Try
                Me.Visible = False
                NotifyIcon.ContextMenuStrip = ContextMenuStripNotifyIcon
                NotifyIcon.ShowBalloonTip(5000, "KP-Control", "KP-Control is Running in the Background, Please open it from down here.", ToolTipIcon.Info)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Mono raises no CloseUp: a date picked is also taken on ValueChanged, while the picker is the
    ''' active control (not when the program sets the value at load).
    ''' </summary>
    Private Sub DateTimePicker1_CloseUp(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.CloseUp, DateTimePicker1.ValueChanged
        ' Date values set by code while another control has focus do not count as edits.
        If ActiveControl IsNot DateTimePicker1 Then Exit Sub
        MultiEdit.Enabled = False
        minut_timer.Enabled = False
        hour_timer.Enabled = False
        ' In multi-edit mode a date applies to the selected grid rows, so with no selection the
        ' handler stops before any field is marked.
        If ME_active Then
            If codesDG.SelectedRows.Count = 0 Then
                MsgBox("Select some records first.")
                Exit Sub
            Else
                DBchange_change = 1
                codesDG.Enabled = True
            End If
        End If
        ' The green label shows that the expiry field has been changed.
        L_expo.BackColor = Color.Green

        TB_expire.Focus()
        ' The quoted slashes are literal, so the date is always written as MM/dd/yy whatever the
        ' culture's date separator is.
        TB_expire.Text = Microsoft.VisualBasic.Format(DateTimePicker1.Value, "MM'/'dd'/'yy")
        tempTZ_btn.Enabled = False
        accounts_btn.Enabled = False
        codesDG.Focus()

    End Sub

    ''' <summary>
    ''' Same steps as the expiry picker, but for the start date, its label and TB_Start.
    ''' </summary>
    Private Sub DateTimePicker2_CloseUp(sender As System.Object, e As System.EventArgs) Handles DateTimePicker2.CloseUp, DateTimePicker2.ValueChanged
        If ActiveControl IsNot DateTimePicker2 Then Exit Sub
        MultiEdit.Enabled = False
        minut_timer.Enabled = False
        hour_timer.Enabled = False
        If ME_active Then
            If codesDG.SelectedRows.Count = 0 Then
                MsgBox("Select some records first.")
                Exit Sub
            Else
                DBchange_change = 1
                codesDG.Enabled = True
            End If
        End If
        L_start.BackColor = Color.Green
        TB_Start.Focus()
        TB_Start.Text = Microsoft.VisualBasic.Format(DateTimePicker2.Value, "MM'/'dd'/'yy")
        tempTZ_btn.Enabled = False
        accounts_btn.Enabled = False
        codesDG.Focus()
    End Sub

    Private Sub SaveToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles SaveToolStripButton1.Click
        ValidateActive(Me)
        ' EndEdit commits the edit still open in the binding source. Without it, the last change
        ' made in the grid would not be in the table when the adapter writes.
        Me.CodesBS.EndEdit()
        Me.CodesTableAdapter.Update(Me.KeypadDataSet.codes)
    End Sub

    Private Sub CutToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles CutToolStripButton.Click
        ' RejectChanges rolls back every unsaved change in the whole KeypadDataSet, not only in
        ' the codes table.
        Me.KeypadDataSet.RejectChanges()
    End Sub
    Public Sub viewfile_Click(sender As System.Object, e As System.EventArgs)
        Dim usb_cnt As Int16
        Dim diskettedr As String
        Dim mode As String = "x"
        Dim tim As String = "x"
        Dim the_date As String = "x"
        Dim Dow As String = "x"
        Dim unit As String = "x"
        Dim c_code As String = "x"
        Dim name As String = "x"
        Dim brd As String = "Not Defined"
        Dim msg As String = "x"
        Dim msg_start As Integer = 0
        Dim msg_end As Integer = 0
        Dim Rec_type As String
        Dim cnt As Integer = 0
        Dim Board As String
        ' The watcher and timer are paused so they cannot fire while the log file is being read
        ' and truncated. The timer's state is saved in qb_temp so it can be restored later.
        FileWatcher.EnableRaisingEvents = False
        Dim qb_temp = QuickBooksTimer.Enabled
        QuickBooksTimer.Enabled = False

        Try

            ' When codes_update_flag is set, the drive is not detected again and the mypath from
            ' an earlier run is reused.
            If codes_update_flag = False Then ' Determine usb dir
                usb_cnt = 0
                Dim drives As System.IO.DriveInfo() = System.IO.DriveInfo.GetDrives()
                ' Only removable drives that are ready are counted. diskettedr keeps the last one
                ' found, and that drive is used when it is the only one.
                For Each Drive As System.IO.DriveInfo In drives
                    If Drive.DriveType = IO.DriveType.Removable Then
                        If Drive.IsReady = True Then
                            usb_cnt += 1
                            diskettedr = Drive.Name
                        End If
                    End If
                Next
                UsbStandIn(usb_cnt, diskettedr)

                Select Case usb_cnt
                    Case 0
                        MessageBox.Show("No removable drives available. Insert USB drive and try again.", "No Drives Available", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Try
                    Case 1
                        mypath = diskettedr
                    Case Else
                        ' With more than one drive the user picks one. Cancelling leaves the Try,
                        ' so the log file is not truncated.
                        Drive_picker.ShowDialog()

                        If Drive_picker.DialogResult = DialogResult.OK Then
                            mypath = Drive_picker.usb_drv
                            Drive_picker.Dispose()
                        Else
                            Drive_picker.Dispose()
                            Exit Try
                        End If
                End Select
            End If

            If File.Exists(MachinePath(mypath & "log.rcs")) Then
                Dim sr As StreamReader = New StreamReader(MachinePath(mypath & "log.rcs"))
                Try
                    'Continue to read until you reach end of file
                    Do While sr.Peek() <> -1

                        ' Each line holds seven fields ended by Chr(30): day, time, date, unit,
                        ' code, name and message. After them come a one-character record type, and
                        ' the board number sits in the last two characters. InStr finds each
                        ' separator, and Mid takes the text between the previous separator and the
                        ' next one.
                        mode = sr.ReadLine()
                        msg_end = InStr(msg_end + 1, mode, Chr(30), CompareMethod.Text)
                        Dow = Mid(mode, msg_start + 1, msg_end - 1 - msg_start)
                        msg_start = msg_end
                        msg_end = InStr(msg_end + 1, mode, Chr(30), CompareMethod.Text)
                        tim = Mid(mode, msg_start + 1, msg_end - 1 - msg_start)
                        msg_start = msg_end
                        msg_end = InStr(msg_end + 1, mode, Chr(30), CompareMethod.Text)
                        the_date = Mid(mode, msg_start + 1, msg_end - 1 - msg_start)
                        msg_start = msg_end
                        msg_end = InStr(msg_end + 1, mode, Chr(30), CompareMethod.Text)
                        unit = Mid(mode, msg_start + 1, msg_end - 1 - msg_start)
                        msg_start = msg_end
                        msg_end = InStr(msg_end + 1, mode, Chr(30), CompareMethod.Text)
                        c_code = Mid(mode, msg_start + 1, msg_end - 1 - msg_start)
                        msg_start = msg_end
                        msg_end = InStr(msg_end + 1, mode, Chr(30), CompareMethod.Text)
                        name = Mid(mode, msg_start + 1, msg_end - 1 - msg_start)
                        msg_start = msg_end
                        msg_end = InStr(msg_end + 1, mode, Chr(30), CompareMethod.Text)
                        msg = Mid(mode, msg_start + 1, msg_end - 1 - msg_start)
                        msg_start = msg_end
                        Rec_type = Mid(mode, msg_start + 1, 1)
                        msg_end = InStr(msg_end + 1, mode, Chr(30), CompareMethod.Text)
                        ' A board number of one digit is padded with a space, which LTrim removes
                        ' before the Boards lookup.
                        Board = Microsoft.VisualBasic.Right(mode, 2)
                        Board = LTrim(Board)
                        Dim Filterclm As DataRow() = KP_BoardsDataSet.Boards.Select("Board = " & "'" & Board & "'")
                        brd = ""
                        If Filterclm.Length <> 0 Then
                            ' Record type "B" takes the board's NameB column. Any other type takes
                            ' Name. If the board is not found, only the number and " -" are shown.
                            If Rec_type = "B" Then
                                brd = Filterclm.CopyToDataTable.Rows(0)("NameB").ToString
                            Else
                                brd = Filterclm.CopyToDataTable.Rows(0)("Name").ToString
                            End If
                        End If
                        brd = Board & " -" & brd
                        ' The positions are reset so that the next line is parsed from its start.
                        msg_start = 0
                        msg_end = 0
                        Dim newRow As kplogdbDataSet.logRow = CType(log_DataSet.log.NewRow, kplogdbDataSet.logRow)
                        ' A unit of Chr(31) means the name and unit must come from the codes
                        ' table. The number in c_code is turned into hex text (for example "255"
                        ' becomes "FF") and then compared with each code row in turn. If no row
                        ' matches, the unit stays Chr(31).
                        If unit = Chr(31) Then
                            c_code = Hex(c_code)
                            For cnt = 0 To KeypadDataSet.codes.Count - 1
                                If KeypadDataSet.codes.Rows(cnt).Item("code") = c_code Then
                                    name = KeypadDataSet.codes.Rows(cnt).Item("Name")
                                    unit = KeypadDataSet.codes.Rows(cnt).Item("Unit")
                                    Exit For
                                End If
                            Next
                        End If
                        ' If the abbreviation is not one of these seven, dow is left unset.
                        Select Case Dow
                            Case "Mon"
                                newRow.dow = "Monday"
                            Case "Tue"
                                newRow.dow = "Tuesday"
                            Case "Wed"
                                newRow.dow = "Wednesday"
                            Case "Thu"
                                newRow.dow = "Thursday"
                            Case "Fri"
                                newRow.dow = "Friday"
                            Case "Sat"
                                newRow.dow = "Saturday"
                            Case "Sun"
                                newRow.dow = "Sunday"
                        End Select
                        ' The hour goes through Val to drop a leading zero. Characters 3 to 8
                        ' follow it, then the AM/PM letter at position 9 with "M" added. For
                        ' example, "09:15:30P" becomes "9:15:30 PM".
                        newRow.time = Val(Microsoft.VisualBasic.Left(tim, 2)).ToString & Mid(tim, 3, 6) & " " & Mid(tim, 9, 1) & "M"
                        ' The file stores a short year, so the first two digits of the current
                        ' year are put in front of it.
                        newRow._date = Mid(Microsoft.VisualBasic.Format(Today(), "yyyy"), 1, 2) & the_date
                        newRow.unit = unit
                        newRow.code = c_code
                        newRow.name = Trim(name)
                        newRow.BOARD_NUM = brd
                        newRow.message = Trim(msg)
                        log_DataSet.log.Rows.Add(newRow)
                    Loop
                    sr.Close()
                    Me.KPLog_BS.EndEdit()
                    ' Update writes the new rows to the database, and Fill then reloads the table
                    ' from there.
                    Me.LogTA.Update(Me.log_DataSet.log)
                    Me.LogTA.Fill(Me.log_DataSet.log)
                    msg_flg2 = 0
                    msglog("", "", "", "", "", "", "GarnoNor", "Event Log Updated")
                Finally
                    If sr IsNot Nothing Then
                        DirectCast(sr, IDisposable).Dispose()
                    End If
                End Try
            End If
            ' The file is emptied after it is imported so that its records are not added twice. If
            ' the file did not exist, an empty one is created.
            System.IO.File.Create(MachinePath(mypath & "log.rcs")).Close()
        Catch ex As Exception
            MsgBox("File copy error. " & ex.ToString)
        End Try
        ' The watcher or timer is turned back on only when sitelink is 1. If not, both stay off
        ' after the import.
        If sitelink = 1 Then
            If mangment_interface_company = "QuickBooks" Then
                QuickBooksTimer.Enabled = qb_temp
            Else
                FileWatcher.EnableRaisingEvents = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opening the status list starts an edit of the current record in the same way as the date
    ''' pickers.
    ''' </summary>
    Private Sub CB_status_DropDown(sender As System.Object, e As System.EventArgs) Handles CB_status.DropDown
        MultiEdit.Enabled = False
        minut_timer.Enabled = False
        hour_timer.Enabled = False

        If ME_active Then
            If codesDG.SelectedRows.Count = 0 Then
                MsgBox("Select some records first.")
                Exit Sub
            Else
                DBchange_change = 1
                codesDG.Enabled = True
            End If
        End If
        Label5.BackColor = Color.Green
        ' The edit-mode changes are made only when the box has focus. A pending add keeps its
        ' state, since the change flag is set only when DBchange_add is 0.
        If CB_status.Focused Then
            DBchange_delete = 0
            If DBchange_add = 0 Then
                DBchange_change = 1
            End If
            search_btn.Enabled = False
            event_search_btn.Enabled = False
            usb_update_btn.Enabled = False
            ' In multi-edit mode the grid stays enabled so rows can still be selected. Otherwise
            ' it is locked until the edit is saved or undone.
            codesDG.Enabled = ME_active
            BindingNavigatorAddNewItem.Enabled = False
            BindingNavigatorDeleteItem.Enabled = False
            Panel1.Enabled = False
            SaveToolStripButton.Enabled = True
            Undo_Btn.Enabled = True
            Edit_Mode.Visible = True
            test_code_grp.Visible = False
            temp_LB.Enabled = False
            Codes_BN2.Enabled = False
            tempTZ_btn.Enabled = False
            accounts_btn.Enabled = False
        End If
    End Sub

    Private Sub CB_status_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CB_status.KeyDown
        ' Keystrokes are marked as handled so that typing does not act on the status box and a
        ' value is chosen only from the list.
        e.Handled = True
    End Sub

    Private Sub CB_status_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CB_status.KeyPress
        e.Handled = True
    End Sub
End Class
