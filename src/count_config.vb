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
        count_reset_stat = 0


        ' Only the first counts row is read, here and below, so that row must exist.
        If Me.KP_BoardsDataSet.counts.Rows(0)("count_history") = True Then


            Dim newNum As Integer = Form1.ReportDataSet.counts_history.Count - 1

            Dim TestRow2 As ReportDataSet.counts_historyRow
            TestRow2 = Form1.ReportDataSet.counts_history.NewRow()
            ' newNum is -1 when counts_history is empty, so the first row stores the running
            ' values as both the delta and the p value.
            If newNum < 0 Then

                TestRow2.ea = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("ea"))
                TestRow2.pea = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("ea"))
                TestRow2.ei1 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("ei1"))
                TestRow2.pei1 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("ei1"))
                TestRow2.ei2 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("ei2"))
                TestRow2.pei2 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("ei2"))
                TestRow2.et1 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("et1"))
                TestRow2.pet1 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("et1"))

                TestRow2.xa = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("xa"))
                TestRow2.pxa = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("xa"))
                TestRow2.xi1 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("xi1"))
                TestRow2.pxi1 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("xi1"))
                TestRow2.xi2 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("xi2"))
                TestRow2.pxi2 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("xi2"))
                TestRow2.xt1 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("xt1"))
                TestRow2.pxt1 = CInt(Me.KP_BoardsDataSet.counts.Rows(0)("xt1"))

            Else
                ' Each field stores the change since the previous history row, and its p field
                ' stores the running value. For example, ea 120 with a previous pea of 100 saves
                ' ea 20 and pea 120.
                TestRow2.ea = Me.KP_BoardsDataSet.counts.Rows(0)("ea") - Form1.ReportDataSet.counts_history.Rows(newNum)("pea")
                TestRow2.pea = Me.KP_BoardsDataSet.counts.Rows(0)("ea")
                TestRow2.ei1 = Me.KP_BoardsDataSet.counts.Rows(0)("ei1") - Form1.ReportDataSet.counts_history.Rows(newNum)("pei1")
                TestRow2.pei1 = Me.KP_BoardsDataSet.counts.Rows(0)("ei1")
                TestRow2.ei2 = Me.KP_BoardsDataSet.counts.Rows(0)("ei2") - Form1.ReportDataSet.counts_history.Rows(newNum)("pei2")
                TestRow2.pei2 = Me.KP_BoardsDataSet.counts.Rows(0)("ei2")
                TestRow2.et1 = Me.KP_BoardsDataSet.counts.Rows(0)("et1") - Form1.ReportDataSet.counts_history.Rows(newNum)("pet1")
                TestRow2.pet1 = Me.KP_BoardsDataSet.counts.Rows(0)("et1")

                TestRow2.xa = Me.KP_BoardsDataSet.counts.Rows(0)("xa") - Form1.ReportDataSet.counts_history.Rows(newNum)("pxa")
                TestRow2.pxa = Me.KP_BoardsDataSet.counts.Rows(0)("xa")
                TestRow2.xi1 = Me.KP_BoardsDataSet.counts.Rows(0)("xi1") - Form1.ReportDataSet.counts_history.Rows(newNum)("pxi1")
                TestRow2.pxi1 = Me.KP_BoardsDataSet.counts.Rows(0)("xi1")
                TestRow2.xi2 = Me.KP_BoardsDataSet.counts.Rows(0)("xi2") - Form1.ReportDataSet.counts_history.Rows(newNum)("pxi2")
                TestRow2.pxi2 = Me.KP_BoardsDataSet.counts.Rows(0)("xi2")
                TestRow2.xt1 = Me.KP_BoardsDataSet.counts.Rows(0)("xt1") - Form1.ReportDataSet.counts_history.Rows(newNum)("pxt1")
                TestRow2.pxt1 = Me.KP_BoardsDataSet.counts.Rows(0)("xt1")

            End If


            TestRow2.total = Me.KP_BoardsDataSet.counts.Rows(0)("total1")
            TestRow2.last_reset = Me.KP_BoardsDataSet.counts.Rows(0)("last_reset")
            TestRow2.saved_time = Format(Now, "g")
            Form1.ReportDataSet.counts_history.Rows.Add(TestRow2)

            Form1.Counts_historyBindingSource.EndEdit()
            Form1.Counts_historyTableAdapter.Update(Form1.ReportDataSet.counts_history)
            Form1.Counts_historyTableAdapter.Fill(Form1.ReportDataSet.counts_history)

        End If


        Dim A As Integer
        For A = 0 To Me.KP_BoardsDataSet.Boards.Count - 1 Step 1
            If Me.KP_BoardsDataSet.Boards.Rows(A)("counts") = True Then
                ' Rows are matched by index, so this dialog's Boards and the main form's Boards
                ' must hold the same rows in the same order.
                Form1.KP_BoardsDataSet.Boards.Rows(A)("f1") = 0
                Form1.KP_BoardsDataSet.Boards.Rows(A)("input1") = 0
                Form1.KP_BoardsDataSet.Boards.Rows(A)("input2") = 0
                Form1.KP_BoardsDataSet.Boards.Rows(A)("f2") = 0
            End If
        Next

        ' These zeroes go into this dialog's copy of counts; they reach the database when Done
        ' calls CountsTableAdapter.Update.
        Me.KP_BoardsDataSet.counts.Rows(0)("ea") = 0
        Me.KP_BoardsDataSet.counts.Rows(0)("ei1") = 0
        Me.KP_BoardsDataSet.counts.Rows(0)("ei2") = 0
        Me.KP_BoardsDataSet.counts.Rows(0)("et1") = 0
        Me.KP_BoardsDataSet.counts.Rows(0)("xa") = 0
        Me.KP_BoardsDataSet.counts.Rows(0)("xi1") = 0
        Me.KP_BoardsDataSet.counts.Rows(0)("xi2") = 0
        Me.KP_BoardsDataSet.counts.Rows(0)("xt1") = 0
        Me.KP_BoardsDataSet.counts.Rows(0)("total1") = 0
        ' Format "g" stores the current culture's short date and short time as text.
        Me.KP_BoardsDataSet.counts.Rows(0)("last_reset") = Format(Now, "g")

        ' Commit pending edits on the main form before its tables are written back.
        Form1.BoardsBindingSource.EndEdit()
        Form1.CountsBindingSource.EndEdit()
        Form1.BoardsTableAdapter.Update(Form1.KP_BoardsDataSet.Boards)
        Form1.BoardsTableAdapter.Fill(Form1.KP_BoardsDataSet.Boards)
        Form1.CountsTableAdapter.Update(Form1.KP_BoardsDataSet.counts)
        Form1.CountsTableAdapter.Fill(Form1.KP_BoardsDataSet.counts)
        If Me.KP_BoardsDataSet.counts.Rows(0)("count_history") = True Then


            Dim newNum As Integer = Form1.ReportDataSet.counts_history.Count - 1

            Dim TestRow2 As ReportDataSet.counts_historyRow
            TestRow2 = Form1.ReportDataSet.counts_history.NewRow()
            ' Counts were zeroed just above, so each delta is minus the previous running value and
            ' each p field becomes 0. For example, a previous pea of 120 saves ea -120 and pea 0,
            ' so the next history row measures from zero.
            TestRow2.ea = Me.KP_BoardsDataSet.counts.Rows(0)("ea") - Form1.ReportDataSet.counts_history.Rows(newNum)("pea")
            TestRow2.pea = Me.KP_BoardsDataSet.counts.Rows(0)("ea")
            TestRow2.ei1 = Me.KP_BoardsDataSet.counts.Rows(0)("ei1") - Form1.ReportDataSet.counts_history.Rows(newNum)("pei1")
            TestRow2.pei1 = Me.KP_BoardsDataSet.counts.Rows(0)("ei1")
            TestRow2.ei2 = Me.KP_BoardsDataSet.counts.Rows(0)("ei2") - Form1.ReportDataSet.counts_history.Rows(newNum)("pei2")
            TestRow2.pei2 = Me.KP_BoardsDataSet.counts.Rows(0)("ei2")
            TestRow2.et1 = Me.KP_BoardsDataSet.counts.Rows(0)("et1") - Form1.ReportDataSet.counts_history.Rows(newNum)("pet1")
            TestRow2.pet1 = Me.KP_BoardsDataSet.counts.Rows(0)("et1")

            TestRow2.xa = Me.KP_BoardsDataSet.counts.Rows(0)("xa") - Form1.ReportDataSet.counts_history.Rows(newNum)("pxa")
            TestRow2.pxa = Me.KP_BoardsDataSet.counts.Rows(0)("xa")
            TestRow2.xi1 = Me.KP_BoardsDataSet.counts.Rows(0)("xi1") - Form1.ReportDataSet.counts_history.Rows(newNum)("pxi1")
            TestRow2.pxi1 = Me.KP_BoardsDataSet.counts.Rows(0)("xi1")
            TestRow2.xi2 = Me.KP_BoardsDataSet.counts.Rows(0)("xi2") - Form1.ReportDataSet.counts_history.Rows(newNum)("pxi2")
            TestRow2.pxi2 = Me.KP_BoardsDataSet.counts.Rows(0)("xi2")
            TestRow2.xt1 = Me.KP_BoardsDataSet.counts.Rows(0)("xt1") - Form1.ReportDataSet.counts_history.Rows(newNum)("pxt1")
            TestRow2.pxt1 = Me.KP_BoardsDataSet.counts.Rows(0)("xt1")

            TestRow2.total = Me.KP_BoardsDataSet.counts.Rows(0)("total1")
            TestRow2.last_reset = Me.KP_BoardsDataSet.counts.Rows(0)("last_reset")
            TestRow2.saved_time = Format(Now, "g")
            Form1.ReportDataSet.counts_history.Rows.Add(TestRow2)

            Form1.Counts_historyBindingSource.EndEdit()
            Form1.Counts_historyTableAdapter.Update(Form1.ReportDataSet.counts_history)
            Form1.Counts_historyTableAdapter.Fill(Form1.ReportDataSet.counts_history)

        End If
        msg_flg2 = 0
        Form1.msglog("", "", "", "", "", "", "User", "Reset Counts - Manual")

        Form1.sign_control()


        ' Repaints the dialog right away.
        Me.Update()
    End Sub


End Class
