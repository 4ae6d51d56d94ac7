' A form that shows board counts from KP_BoardsDataSet, lets the user edit and save them, and
' switches the full sign between manual on, manual off and automatic. On load it fills the counts
' and boards tables and labels three grid columns from the first counts row. It also grows the
' grid and form to fit, and sets the sign buttons from the shared full_sign_stat and
' full_manual_stat values. While not editing, a timer refreshes both tables and the
' available-spaces label. Saving and sign changes write through the table adapters, reload Form1's
' own copies of the data and call Form1.sign_control.
Imports System.ComponentModel

Public Class counts

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()

    End Sub
    Private Sub counts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CountsTableAdapter.Fill(Me.KP_BoardsDataSet.counts)
        Me.BoardsTableAdapter.Fill(Me.KP_BoardsDataSet.Boards)
        ' With no board rows the form closes, and Exit Sub keeps the header and sizing code below
        ' from running on a disposed form.
        If Me.BoardsDataGridView.RowCount = 0 Then
            MsgBox("There are no Count Lanes Configured")
            Me.Dispose()
            Exit Sub
        End If

        ' Only the first counts row is read here and in the rest of the form, so it holds the
        ' column names and lot limits.
        Me.BoardsDataGridView.Columns.Item(3).HeaderText = KP_BoardsDataSet.counts.Rows(0).Item("AccessName")
        Me.BoardsDataGridView.Columns.Item(4).HeaderText = KP_BoardsDataSet.counts.Rows(0).Item("input1Name")
        Me.BoardsDataGridView.Columns.Item(5).HeaderText = KP_BoardsDataSet.counts.Rows(0).Item("input2name")
        lot_max_lb.Text = KP_BoardsDataSet.counts.Rows(0).Item("lotmax").ToString
        ' The grid and form each grow by 25 pixels per board, so four boards add 100 pixels.
        For x As Integer = 0 To Me.BoardsBindingSource.Count - 1
            BoardsDataGridView.Height = BoardsDataGridView.Height + 25
            Height = Height + 25
        Next


        BoardsDataGridView.Sort(BoardsDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        ' Sign 1 with manual 1 selects On, and sign 0 with manual 1 selects Off. Any other pair
        ' selects Auto, for example sign 1 with manual 0.
        If full_sign_stat = 1 And full_manual_stat = 1 Then
            full_auto_rb.Checked = False
            full_off_rb.Checked = False
            full_on_rb.Checked = True
        ElseIf full_sign_stat = 0 And full_manual_stat = 1 Then
            full_auto_rb.Checked = False
            full_on_rb.Checked = False
            full_off_rb.Checked = True
        Else
            full_off_rb.Checked = False
            full_on_rb.Checked = False
            full_auto_rb.Checked = True

        End If

        Form1.sign_control()
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Me.BoardsTableAdapter.Fill(Me.KP_BoardsDataSet.Boards)

            Me.CountsTableAdapter.Fill(Me.KP_BoardsDataSet.counts)
            ' The sign label turns red while the full sign flag is 1 and gray otherwise.
            If full_sign_stat = 1 Then
                sign_status_cb.ForeColor = System.Drawing.Color.Red
            Else
                sign_status_cb.ForeColor = System.Drawing.Color.DarkGray
            End If
            ' Available spaces are lotmax minus total1: 200 and 185 give 15, while 200 and 210
            ' give -10, which is shown as 0.
            Dim lo_av As Integer = KP_BoardsDataSet.counts.Rows(0).Item("lotmax") - KP_BoardsDataSet.counts.Rows(0).Item("total1")
            If lo_av > 0 Then
                AV_sp_lb.Text = lo_av.ToString
            Else
                AV_sp_lb.Text = "0"
            End If


        Catch ex As Exception
            ' The timer is stopped before the message box so further ticks cannot raise the same
            ' error again, then the form closes.
            Timer1.Enabled = False
            MsgBox("Counts Error")
            Me.Dispose()
        End Try
    End Sub
    Private Sub Edit_cnts_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_cnts_btn.Click
        Try
            ' The timer state doubles as the mode flag: enabled means viewing and disabled means
            ' editing. Stopping it keeps Fill from replacing values while the user types.
            If Timer1.Enabled = True Then
                ControlBox = False
                full_control_gp.Enabled = False

                print_cnts_btn.Enabled = False
                Button1.Enabled = False
                Timer1.Enabled = False
                Edit_cnts_btn.Text = "Save Changes"
                msg_flg2 = 0
                Form1.msglog("", "", "", "", "", "", "User", "Edit Counts")

            Else
                ' The timer and controls are restored before saving, so a failed save in the Try
                ' block below still returns the form to view mode.
                Timer1.Enabled = True
                Edit_cnts_btn.Text = "Edit Counts"
                ControlBox = True
                print_cnts_btn.Enabled = True
                Button1.Enabled = True
                full_control_gp.Enabled = True

                ' EndEdit commits the cell being edited into the tables; without it the last
                ' change would be missing from Update.
                BoardsBindingSource.EndEdit()
                CountsBindingSource.EndEdit()
                Me.BoardsTableAdapter.Update(Me.KP_BoardsDataSet.Boards)
                ' Form1 holds a separate dataset, so it is refilled after each save to match the
                ' database.
                Form1.BoardsTableAdapter.Fill(Form1.KP_BoardsDataSet.Boards)


                Me.CountsTableAdapter.Update(Me.KP_BoardsDataSet.counts)
                Form1.CountsTableAdapter.Fill(Form1.KP_BoardsDataSet.counts)
                count_reset_stat = 0

                Form1.sign_control()
                Form1.CountsBindingSource.EndEdit()
                Form1.CountsTableAdapter.Update(Form1.KP_BoardsDataSet.counts)
                Form1.CountsTableAdapter.Fill(Form1.KP_BoardsDataSet.counts)


            End If
        Catch ex As Exception
            ' Any exception while saving lands here; the user is told to repeat the edit.
            MsgBox("Changes canceled, the SYS-MAN may have been uploading counts, try again.")
        End Try
    End Sub
    ''' <summary>
    ''' Handling DataError replaces the grid's default error dialog with this message.
    ''' </summary>
    Private Sub Dg_entrys_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Dg_entrys.DataError
        MsgBox("Data entry error, Check that only numbres are entered.")
    End Sub
    Private Sub BoardsDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        MsgBox("Data entry error, Check that only numbres are entered.")
    End Sub
    Private Sub Dg_exits_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Dg_exits.DataError
        MsgBox("Data entry error, Check that only numbres are entered.")
    End Sub
    Private Sub dg_totals_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        MsgBox("Data entry error, Check that only numbres are entered.")
    End Sub
    ''' <summary>
    ''' The flags change on Form1's dataset, not this form's, and that row is saved and reloaded at
    ''' once.
    ''' </summary>
    Private Sub full_off_rb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles full_off_rb.Click
        full_sign_stat = 0
        full_manual_stat = 1
        Form1.KP_BoardsDataSet.counts.Rows(0).Item("full_sign_stat") = full_sign_stat
        Form1.KP_BoardsDataSet.counts.Rows(0).Item("full_manual_stat") = full_manual_stat
        Form1.sign_control()
        Form1.CountsBindingSource.EndEdit()
        Form1.CountsTableAdapter.Update(Form1.KP_BoardsDataSet.counts)
        Form1.CountsTableAdapter.Fill(Form1.KP_BoardsDataSet.counts)
        msg_flg2 = 0
        Form1.msglog("", "", "", "", "", "", "User", "Full Sign 'Off' - Manual")
    End Sub

    Private Sub full_on_rb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles full_on_rb.Click
        full_sign_stat = 1
        full_manual_stat = 1
        Form1.KP_BoardsDataSet.counts.Rows(0).Item("full_sign_stat") = full_sign_stat
        Form1.KP_BoardsDataSet.counts.Rows(0).Item("full_manual_stat") = full_manual_stat
        Form1.sign_control()
        Form1.CountsBindingSource.EndEdit()
        Form1.CountsTableAdapter.Update(Form1.KP_BoardsDataSet.counts)
        Form1.CountsTableAdapter.Fill(Form1.KP_BoardsDataSet.counts)
        msg_flg2 = 0
        Form1.msglog("", "", "", "", "", "", "User", "Full Sign 'On' - Manual")
    End Sub

    ''' <summary>
    ''' Auto mode clears only the manual flag and saves the current full_sign_stat unchanged. It
    ''' calls sign_control after saving, while the On and Off buttons call it before saving.
    ''' </summary>
    Private Sub full_auto_rb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles full_auto_rb.Click
        full_manual_stat = 0
        Form1.KP_BoardsDataSet.counts.Rows(0).Item("full_sign_stat") = full_sign_stat
        Form1.KP_BoardsDataSet.counts.Rows(0).Item("full_manual_stat") = full_manual_stat
        Form1.CountsBindingSource.EndEdit()
        Form1.CountsTableAdapter.Update(Form1.KP_BoardsDataSet.counts)
        Form1.CountsTableAdapter.Fill(Form1.KP_BoardsDataSet.counts)
        msg_flg2 = 0
        Form1.msglog("", "", "", "", "", "", "User", "Full Sign 'Auto Mode'")
        Form1.sign_control()

    End Sub

    Private Sub print_cnts_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print_cnts_btn.Click
        ' The report and history forms open modally, so this form waits until they close.
        counts_report.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        count_history.ShowDialog()
    End Sub
End Class
