Public Class count_config

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' EndEdit commits a value still being edited in a bound control; without it Update would
        ' miss that last change.
        BoardsBindingSource.EndEdit()
        Me.BoardsTableAdapter.Update(Me.KP_BoardsDataSet.Boards)
        Me.BoardsTableAdapter.Fill(Me.KP_BoardsDataSet.Boards)
        ' Refill the main form's copy so it holds what was just saved before sign_control runs.
        Form1.BoardsTableAdapter.Fill(Form1.KP_BoardsDataSet.Boards)
        CountsBindingSource.EndEdit()
        Me.CountsTableAdapter.Update(Me.KP_BoardsDataSet.counts)
        Me.CountsTableAdapter.Fill(Me.KP_BoardsDataSet.counts)
        Form1.CountsTableAdapter.Fill(Form1.KP_BoardsDataSet.counts)
        Form1.sign_control()

        Dim A As Integer
        ' The button shows if any board counts, and Exit For stops at the first one. If no board
        ' counts it ends hidden. With no boards the loop never runs and visibility is left as it
        ' was.
        For A = 0 To Me.KP_BoardsDataSet.Boards.Count - 1 Step 1
            If Me.KP_BoardsDataSet.Boards.Rows(A)("counts") = True Then
                Form1.counts_btn.Visible = True
                Exit For
            Else
                Form1.counts_btn.Visible = False
            End If
        Next
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub count_config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CountsTableAdapter.Fill(Me.KP_BoardsDataSet.counts)
        BoardsTableAdapter.Fill(Me.KP_BoardsDataSet.Boards)
    End Sub


    ''' <summary>
    ''' Only digits and Backspace get through; any other key is dropped by setting KeyChar to
    ''' ChrW(0).
    ''' </summary>
    Private Sub full_off_tb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles full_off_tb.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    Private Sub full_on_tb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles full_on_tb.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    Private Sub lot_max_tb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles lot_max_tb.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    Private Sub Counts_reset_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Counts_reset_btn.Click
        reset_counts(Me.KP_BoardsDataSet, "User", "Reset Counts - Manual")

        ' Repaints the dialog right away.
        Me.Update()
    End Sub

    ''' <summary>
    ''' Resets the counts, saving a history row first and last when Save History is on, and logs
    ''' message from source: Reset Now on this dialog's copy of the counts, the automatic reset
    ''' (Form1.minut_timer_Tick) on the main window's.
    ''' </summary>
    Public Shared Sub reset_counts(ByVal data As KP_BoardsDataSet, ByVal source As String, ByVal message As String)
        count_reset_stat = 0


        ' Only the first counts row is read, here and below, so that row must exist.
        If data.counts.Rows(0)("count_history") = True Then save_history(data)


        Dim A As Integer
        For A = 0 To data.Boards.Count - 1 Step 1
            If data.Boards.Rows(A)("counts") = True Then
                ' Rows are matched by index, so this dialog's Boards and the main form's Boards
                ' must hold the same rows in the same order.
                Form1.KP_BoardsDataSet.Boards.Rows(A)("f1") = 0
                Form1.KP_BoardsDataSet.Boards.Rows(A)("input1") = 0
                Form1.KP_BoardsDataSet.Boards.Rows(A)("input2") = 0
                Form1.KP_BoardsDataSet.Boards.Rows(A)("f2") = 0
            End If
        Next

        ' These zeroes go into the given copy of counts: this dialog's reaches the database when
        ' Done calls CountsTableAdapter.Update, the main window's just below.
        data.counts.Rows(0)("ea") = 0
        data.counts.Rows(0)("ei1") = 0
        data.counts.Rows(0)("ei2") = 0
        data.counts.Rows(0)("et1") = 0
        data.counts.Rows(0)("xa") = 0
        data.counts.Rows(0)("xi1") = 0
        data.counts.Rows(0)("xi2") = 0
        data.counts.Rows(0)("xt1") = 0
        data.counts.Rows(0)("total1") = 0
        ' Format "g" stores the current culture's short date and short time as text.
        data.counts.Rows(0)("last_reset") = Format(Now, "g")

        ' Commit pending edits on the main form before its tables are written back.
        Form1.BoardsBindingSource.EndEdit()
        Form1.CountsBindingSource.EndEdit()
        Form1.BoardsTableAdapter.Update(Form1.KP_BoardsDataSet.Boards)
        Form1.BoardsTableAdapter.Fill(Form1.KP_BoardsDataSet.Boards)
        Form1.CountsTableAdapter.Update(Form1.KP_BoardsDataSet.counts)
        Form1.CountsTableAdapter.Fill(Form1.KP_BoardsDataSet.counts)
        ' Counts were zeroed just above, so this row's deltas are minus the previous running values
        ' and its p fields 0. For example, a previous pea of 120 saves ea -120 and pea 0, so the next
        ' history row measures from zero.
        If data.counts.Rows(0)("count_history") = True Then save_history(data)
        msg_flg2 = 0
        Form1.msglog("", "", "", "", "", "", source, message)

        Form1.sign_control()
    End Sub

    ''' <summary>
    ''' Saves a counts history row from data's counts: their changes since the previous history row
    ''' and their running values.
    ''' </summary>
    Private Shared Sub save_history(ByVal data As KP_BoardsDataSet)
        Dim newNum As Integer = Form1.ReportDataSet.counts_history.Count - 1

        Dim TestRow2 As ReportDataSet.counts_historyRow
        TestRow2 = Form1.ReportDataSet.counts_history.NewRow()
        ' Each field stores the change since the previous history row, and its p field stores the
        ' running value. For example, ea 120 with a previous pea of 100 saves ea 20 and pea 120.
        ' newNum is -1 when counts_history is empty, so the first row stores the running values
        ' as both the delta and the p value.
        For Each f As String In {"ea", "ei1", "ei2", "et1", "xa", "xi1", "xi2", "xt1"}
            TestRow2(f) = data.counts.Rows(0)(f) - If(newNum < 0, 0, Form1.ReportDataSet.counts_history.Rows(newNum)("p" & f))
            TestRow2("p" & f) = data.counts.Rows(0)(f)
        Next

        TestRow2.total = data.counts.Rows(0)("total1")
        TestRow2.last_reset = data.counts.Rows(0)("last_reset")
        TestRow2.saved_time = Format(Now, "g")
        Form1.ReportDataSet.counts_history.Rows.Add(TestRow2)

        Form1.Counts_historyBindingSource.EndEdit()
        Form1.Counts_historyTableAdapter.Update(Form1.ReportDataSet.counts_history)
        Form1.Counts_historyTableAdapter.Fill(Form1.ReportDataSet.counts_history)
    End Sub


End Class
