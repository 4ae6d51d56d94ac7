Partial Public Class kp_Boards_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Add board. The navigator adds the row after this handler. As for zones, add and delete stay
    ''' off until a save recomputes them from the row count; at 32 boards the form closes instead.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton5.Click
        If KP_BoardsDataSet.Boards.Count >= 32 Then
            MsgBox("No more boards are allowed.")
            Me.Close()
        Else
            ToolStripButton5.Enabled = False
            ToolStripButton6.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Delete board. The navigator removes the current row after this handler; the save stores it.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton6.Click
        ToolStripButton5.Enabled = False
        ToolStripButton6.Enabled = False
    End Sub

    ''' <summary>
    ''' Handling this event stops the grid's default error dialog for bad cell values.
    ''' </summary>
    Private Sub BoardsDataGridView1_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles BoardsDataGridView1.DataError
        'trap for data errors
    End Sub

    Private Sub zone_rely_setup_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles zone_rely_setup_btn.Click
        Zone_relaysetup.ShowDialog()
    End Sub

    ''' <summary>
    ''' Floor relay times are digits; backspace passes.
    ''' </summary>
    Private Sub FtimeTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles F1timeTextBox.KeyPress, F2timeTextBox.KeyPress, F3timeTextBox.KeyPress, F4timeTextBox.KeyPress, F5timeTextBox.KeyPress, F6timeTextBox.KeyPress, F7timeTextBox.KeyPress
        If e.KeyChar <> ControlChars.Back Then
            If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
                e.KeyChar = ChrW(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A floor time is a UShort column, 2 bytes in the zone download: above 65535 it becomes 65535,
    ''' before the binding writes the box into the row (which refuses a larger value).
    ''' </summary>
    Private Sub FtimeTextBox_Validating(ByVal sender As Object, ByVal e As EventArgs) Handles F1timeTextBox.Validating, F2timeTextBox.Validating, F3timeTextBox.Validating, F4timeTextBox.Validating, F5timeTextBox.Validating, F6timeTextBox.Validating, F7timeTextBox.Validating
        If Val(sender.Text) > 65535 Then
            sender.Text = "65535"
        End If
    End Sub

    ''' <summary>
    ''' The grid's Timers button: the board's relay times. Done there saves them as the navigator's
    ''' Save does, and the form's Done sends the board change to SYS-MAN.
    ''' </summary>
    Private Sub BoardsDataGridView1_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles BoardsDataGridView1.CellContentClick
        If e.RowIndex < 0 Or e.ColumnIndex <> Relaytimers.Index Then Exit Sub
        Dim board As DataRow = CType(BoardsDataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
        If Relay_times_frm.ShowDialog(board, Nothing) = DialogResult.OK Then
            BoardsBindingSource1BindingNavigatorSaveItem_Click(sender, e)
        End If
        Relay_times_frm.Dispose()
    End Sub

End Class
