''' <summary>
''' Builds a report of saved count history for one reset period. On load it fills the history and
''' report tables, marks every report row deleted and writes that to the database. It then reads the
''' last_reset value from the first cell of the current row in count_history's grid. History rows
''' with exactly that last_reset are copied into the report table, each with the three names from
''' the first row of Form1's counts table and each saved as it is added. The report table is then
''' reloaded and the viewer refreshed, and any failure along the way ends in one fixed message.
''' </summary>
Public Class counts_history_report
    Private Sub counts_history_report_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub counts_history_report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Counts_historyTableAdapter.Fill(Me.ReportDataSet.counts_history)
            Me.counts_history_reportTableAdapter.Fill(Me.ReportDataSet.counts_history_report)
            Dim i As Integer
            Dim last_reset_string As String
            Dim row() As DataRow
            ' Rows were just filled and are unchanged, so Delete only marks each one deleted and
            ' leaves it in the collection; indexing by i stays valid for the whole loop, and
            ' Update then removes them from the database.
            For i = 0 To (Me.ReportDataSet.counts_history_report.Count - 1)
                Me.ReportDataSet.counts_history_report(i).Delete()
            Next

            Me.counts_history_reportBindingSource.EndEdit()
            Me.counts_history_reportTableAdapter.Update(Me.ReportDataSet.counts_history_report)
            Me.counts_history_reportTableAdapter.Fill(Me.ReportDataSet.counts_history_report)
            ' If the grid has no current row, CurrentRow is Nothing and the resulting exception
            ' goes to the Catch.
            last_reset_string = count_history.Counts_historyDataGridView.Rows(count_history.Counts_historyDataGridView.CurrentRow.Index).Cells(0).EditedFormattedValue.ToString
            ' CDate parses the cell text with the current culture, and the invariant pattern
            ' inside # marks is the date form the Select filter reads, so only rows equal to the
            ' second match.
            row = Me.ReportDataSet.counts_history.Select("last_reset = #" & CDate(last_reset_string).ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#")
            If row.Length > 0 Then
                For Each dr As DataRow In row
                    Dim new_record As ReportDataSet.counts_history_reportRow = Me.ReportDataSet.counts_history_report.NewRow()
                    new_record.ea = dr.Item("ea")
                    new_record.ei1 = dr.Item("ei1")
                    new_record.ei2 = dr.Item("ei2")
                    new_record.et1 = dr.Item("et1")
                    new_record.xa = dr.Item("xa")
                    new_record.xi1 = dr.Item("xi1")
                    new_record.xi2 = dr.Item("xi2")
                    new_record.xt1 = dr.Item("xt1")
                    new_record.total = dr.Item("total")
                    ' Every copied row gets the same three names, and an empty counts table makes
                    ' Rows(0) throw.
                    new_record.access_name = Form1.KP_BoardsDataSet.counts.Rows(0).Item("accessname")
                    new_record.input1_name = Form1.KP_BoardsDataSet.counts.Rows(0).Item("input1name")
                    new_record.input2_name = Form1.KP_BoardsDataSet.counts.Rows(0).Item("input2name")
                    new_record.saved_time = dr.Item("saved_time")
                    new_record.last_reset = dr.Item("last_reset")
                    Me.ReportDataSet.counts_history_report.Rows.Add(new_record)
                    Me.counts_history_reportBindingSource.EndEdit()
                    Me.counts_history_reportTableAdapter.Update(Me.ReportDataSet.counts_history_report)
                Next
                ' Reloading after the per-row saves leaves the table holding what the database now
                ' has.
                Me.counts_history_reportTableAdapter.Fill(Me.ReportDataSet.counts_history_report)
            End If

            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' The message never includes the exception text, and rows already saved stay in the
            ' database.
            MsgBox("Count History Report Error")
        End Try
    End Sub
End Class
