''' <summary>
''' The relay times of a keypad board (a Boards row, from Keypad Setup's Timers button) or of
''' SYS-MAN itself (the SysMan row, from the setup dialog's System Edit): for each day, relay 1 and
''' relay 2 each have two on/off periods, "hh:mm AM" as the downloads read them. The columns
''' sun1on to sat2off hold relay 1 (periods 1 and 2), sun1on2 to sat2off2 relay 2. From System Edit
''' the names (Settings sm_r1_name, sm_r2_name) and times (SysMan sm_r1_time, sm_r2_time) of the
''' SYS-MAN relays are edited too. Done writes the screen into the rows; the caller saves them.
''' </summary>
Public Class Relay_times_frm

    Private ReadOnly days() As String = {"sun", "mon", "tue", "wed", "thu", "fri", "sat"}
    ''' <summary>
    ''' The grid's time columns, after Day, in order.
    ''' </summary>
    Private ReadOnly times() As String = {"1on", "1off", "2on", "2off", "1on2", "1off2", "2on2", "2off2"}
    Private times_row As DataRow
    Private names_row As DataRow

    ''' <summary>
    ''' Shows the times of times_row; names_row, the Settings row, is given by System Edit only.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal times_row As DataRow, ByVal names_row As DataRow) As DialogResult
        Me.times_row = times_row
        Me.names_row = names_row
        Return ShowDialog()
    End Function

    Private Sub Relay_times_frm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For Each d As String In days
            Dim cells As New List(Of Object) From {StrConv(d, VbStrConv.ProperCase)}
            For Each t As String In times
                cells.Add(times_row(d & t).ToString)
            Next
            TimesDataGridView.Rows.Add(cells.ToArray())
        Next
        SM_relays_GB.Visible = names_row IsNot Nothing
        If names_row Is Nothing Then Exit Sub
        R1_name_TB.Text = names_row("sm_r1_name").ToString
        R2_name_TB.Text = names_row("sm_r2_name").ToString
        R1_time_TB.Text = times_row("sm_r1_time").ToString
        R2_time_TB.Text = times_row("sm_r2_time").ToString
    End Sub

    ''' <summary>
    ''' Only what was changed is written, so a row left as it was has no changes to save.
    ''' </summary>
    Private Sub Done_btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Done_btn.Click
        TimesDataGridView.EndEdit()
        For i As Integer = 0 To 6
            For c As Integer = 0 To 7
                set_value(times_row, days(i) & times(c), TimesDataGridView.Rows(i).Cells(c + 1).Value)
            Next
        Next
        If names_row IsNot Nothing Then
            set_value(names_row, "sm_r1_name", R1_name_TB.Text)
            set_value(names_row, "sm_r2_name", R2_name_TB.Text)
            set_value(times_row, "sm_r1_time", R1_time_TB.Text)
            set_value(times_row, "sm_r2_time", R2_time_TB.Text)
        End If
        DialogResult = DialogResult.OK
    End Sub

    Private Sub set_value(ByVal r As DataRow, ByVal column As String, ByVal value As Object)
        If r(column).ToString <> Convert.ToString(value) Then r(column) = Convert.ToString(value)
    End Sub

End Class
