Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Event log search and reports"

    ''' <summary>
    ''' Searches the event log (kplogdb log) with the tr_* filters, as Run_Search_btn_Click searches
    ''' the codes: unit, name and code are prefix matches; the dates (yyyy-MM-dd, as the log keeps
    ''' them) bound the search when their picker is ticked; a ticked source or message matches a
    ''' log entry that contains it, and the ticked entries of one list are joined with "or". The
    ''' found rows show in logDG from a copy, newest first; Done puts the bound log back.
    ''' </summary>
    Private Sub Event_Run_Search_btn_Click(sender As Object, e As EventArgs) Handles Event_Run_Search_btn.Click
        Try
            Dim terms As New List(Of String)
            If tr_unit.Text <> "" Then terms.Add("unit like '" + EscapeFilterValue(tr_unit.Text) + "%'")
            If tr_name.Text <> "" Then terms.Add("name like '" + EscapeFilterValue(tr_name.Text) + "%'")
            If tr_code.Text <> "" Then terms.Add("code like '" + EscapeFilterValue(tr_code.Text) + "%'")
            If tr_start.Checked Then terms.Add("date >= '" + Format(tr_start.Value, "yyyy-MM-dd") + "'")
            If tr_end.Checked Then terms.Add("date <= '" + Format(tr_end.Value, "yyyy-MM-dd") + "'")

            ' The source lists: board names (tr_loc1, and the B-side names in tr_loc3) and the
            ' program's own sources (tr_loc2) are one filter.
            Dim sources As New List(Of String)
            For Each item As Object In tr_loc1.SelectedItems
                sources.Add("BOARD_NUM like '%" + EscapeFilterValue(tr_loc1.GetItemText(item)) + "%'")
            Next
            For Each item As Object In tr_loc3.SelectedItems
                sources.Add("BOARD_NUM like '%" + EscapeFilterValue(tr_loc3.GetItemText(item)) + "%'")
            Next
            For Each item As Object In tr_loc2.SelectedItems
                sources.Add("BOARD_NUM like '%" + EscapeFilterValue(item.ToString) + "%'")
            Next
            If sources.Count > 0 Then terms.Add("(" + String.Join(" or ", sources) + ")")

            Dim messages As New List(Of String)
            For Each item As Object In tr_message.SelectedItems
                messages.Add("message like '%" + EscapeFilterValue(item.ToString) + "%'")
            Next
            If messages.Count > 0 Then terms.Add("(" + String.Join(" or ", messages) + ")")

            report_log_row = log_DataSet.log.Select(String.Join(" and ", terms))
            Dim report_table As DataTable = log_DataSet.log.Clone()
            For Each r As DataRow In report_log_row
                report_table.ImportRow(r)
            Next
            logDG.DataSource = report_table
            logDG.Sort(logDG.Columns(8), System.ComponentModel.ListSortDirection.Descending)
            make_log_report_btn.Visible = report_log_row.Length > 0
            tr_search_cnt_label.Text = "Found " + (report_log_row.Length).ToString + " Records"
            tr_search_cnt_label.Visible = True
        Catch ex As Exception
            MsgBox("Search error. Please try again.")
        End Try
    End Sub

    ''' <summary>
    ''' The section headings (**** ... ****) and the blank separators of the message list are not
    ''' messages: they are unticked again. selected_cnt shows how many messages are ticked.
    ''' </summary>
    Private Sub tr_message_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tr_message.SelectedIndexChanged
        For i As Integer = tr_message.SelectedIndices.Count - 1 To 0 Step -1
            Dim text As String = tr_message.Items(tr_message.SelectedIndices(i)).ToString
            If text = "" Or text.StartsWith("****") Then tr_message.SetSelected(tr_message.SelectedIndices(i), False)
        Next
        selected_cnt.Text = "Selected " + tr_message.SelectedItems.Count.ToString
    End Sub

    ''' <summary>
    ''' The end date's calendar offers no day before a ticked start date.
    ''' </summary>
    Private Sub tr_end_DropDown(sender As Object, e As EventArgs) Handles tr_end.DropDown
        If tr_start.Checked Then
            tr_end.MinDate = tr_start.Value.Date
        Else
            tr_end.MinDate = tr_start.MinDate
        End If
    End Sub

    ''' <summary>
    ''' A typed end date before the ticked start date is refused: the end goes back to the start.
    ''' </summary>
    Private Sub tr_end_Leave(sender As Object, e As EventArgs) Handles tr_end.Leave
        If tr_start.Checked And tr_end.Checked And tr_end.Value.Date < tr_start.Value.Date Then
            MsgBox("The End date can not be before the Start date.")
            tr_end.Value = tr_start.Value
        End If
    End Sub

    ''' <summary>
    ''' Make Report after a code search: Report_Form's codes report (reportnum 1) of the codes found.
    ''' </summary>
    Private Sub make_codes_report_btn_Click(sender As Object, e As EventArgs) Handles make_codes_report_btn.Click
        reportnum = 1
        Report_Form.found_rows = report_code_row
        Report_Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Make Report after an event search: Report_Form's activity (log) report (reportnum 2) of the
    ''' log rows found.
    ''' </summary>
    Private Sub make_log_report_btn_Click(sender As Object, e As EventArgs) Handles make_log_report_btn.Click
        reportnum = 2
        Report_Form.found_rows = report_log_row
        Report_Form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Five minutes in a search view (search_btn or event_search_btn started Report_Timer): the
    ''' timer stops and Report_timer_alert asks whether to stay; it closes the view itself, or
    ''' starts the timer again.
    ''' </summary>
    Private Sub Report_Timer_Tick(sender As Object, e As EventArgs) Handles Report_Timer.Tick
        Report_Timer.Enabled = False
        Report_timer_alert.ShowDialog()
        ' Its Alert_window_Timer runs once per form, so the next alert is a new form.
        Report_timer_alert.Dispose()
    End Sub

#End Region

End Class
