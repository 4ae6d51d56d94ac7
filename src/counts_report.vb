' Rebuilds two report tables from Form1's data and shows them in a report viewer. On load both
' tables are filled and all their rows are deleted and written back, lane_counts first and then
' total_counts. Next, lane_counts gets one row per board whose counts column is the string TRUE,
' and total_counts gets one row per row of Form1's counts table. Each new row is saved as it is
' added, each table is reloaded, and only then is the viewer refreshed. A separate save handler
' commits the whole dataset through the table adapter manager.
Imports Microsoft.Reporting.WinForms

Public Class counts_report
    Private Sub counts_report_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Any error stops the rest and is shown to the user, leaving both tables only as far as they were refreshed.
    ''' </summary>
    Private Sub counts_report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Total_countsTableAdapter.Fill(Me.ReportDataSet.total_counts)
            Me.Lane_countsTableAdapter.Fill(Me.ReportDataSet.lane_counts)

            Dim i As Integer

            ' Freshly filled rows are unchanged, so Delete only marks them and keeps them in
            ' place, which keeps the index valid while looping.
            For i = 0 To (Me.ReportDataSet.lane_counts.Count - 1)
                Me.ReportDataSet.lane_counts(i).Delete()
            Next
            For i = 0 To (Me.ReportDataSet.total_counts.Count - 1)
                Me.ReportDataSet.total_counts(i).Delete()
            Next

            ' EndEdit pushes any pending binding edit into the table before Update sends the
            ' deletions, and the Fill that follows reloads what remains in the database.
            Me.Lane_countsBindingSource.EndEdit()
            Me.Lane_countsTableAdapter.Update(Me.ReportDataSet.lane_counts)
            Me.Lane_countsTableAdapter.Fill(Me.ReportDataSet.lane_counts)

            Me.Total_countsBindingSource.EndEdit()
            Me.Total_countsTableAdapter.Update(Me.ReportDataSet.total_counts)
            Me.Total_countsTableAdapter.Fill(Me.ReportDataSet.total_counts)

            Dim row() As DataRow
            ' The filter compares counts with the text TRUE, so a board whose counts holds FALSE,
            ' an empty value or different text is left out.
            row = Form1.KP_BoardsDataSet.Boards.Select("counts = 'TRUE'")
            If row.Length > 0 Then
                For Each dr As DataRow In row
                    Dim new_record As ReportDataSet.lane_countsRow = Me.ReportDataSet.lane_counts.NewRow()

                    new_record.Board_name = dr.Item("name")
                    new_record.EntryExit = dr.Item("EntryExit")
                    ' Access comes from column f1 and Total from column f2 of the board row, not
                    ' from same-named columns.
                    new_record.Access = dr.Item("f1")
                    new_record.Input1 = dr.Item("Input1")
                    new_record.Input2 = dr.Item("Input2")
                    new_record.Total = dr.Item("f2")
                    Me.ReportDataSet.lane_counts.Rows.Add(new_record)
                    Me.Lane_countsBindingSource.EndEdit()
                    Me.Lane_countsTableAdapter.Update(Me.ReportDataSet.lane_counts)
                Next
                Me.Lane_countsTableAdapter.Fill(Me.ReportDataSet.lane_counts)
            End If
            ' Select with no filter returns every row of the counts table, so an empty table
            ' simply adds nothing.
            Dim total As DataRow() = Form1.KP_BoardsDataSet.counts.Select()
            If total.Length > 0 Then
                For Each dr As DataRow In total
                    Dim new_record As ReportDataSet.total_countsRow = Me.ReportDataSet.total_counts.NewRow()
                    new_record.ea = dr.Item("ea")
                    new_record.ei1 = dr.Item("ei1")
                    new_record.ei2 = dr.Item("ei2")
                    new_record.et1 = dr.Item("et1")
                    new_record.xa = dr.Item("xa")
                    new_record.xi1 = dr.Item("xi1")
                    new_record.xi2 = dr.Item("xi2")
                    new_record.xt1 = dr.Item("xt1")
                    ' The source column is total1, while the name columns use accessname,
                    ' input1name and input2name.
                    new_record.total = dr.Item("total1")
                    new_record.access_name = dr.Item("accessname")
                    new_record.input1_name = dr.Item("input1name")
                    new_record.input2_name = dr.Item("input2name")
                    new_record.lot_max = dr.Item("lotmax")
                    new_record.reset_time = dr.Item("reset_time")
                    new_record.last_reset = dr.Item("last_reset")
                    Me.ReportDataSet.total_counts.Rows.Add(new_record)
                    Me.Total_countsBindingSource.EndEdit()
                    Me.Total_countsTableAdapter.Update(Me.ReportDataSet.total_counts)
                Next
                Me.Total_countsTableAdapter.Fill(Me.ReportDataSet.total_counts)

            End If

            ' The viewer is refreshed only after both tables have been reloaded, so it shows the
            ' saved rows.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' The exception text is shown with the form's title as the caption.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Lane_countsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidateActive(Me)
        ' EndEdit commits the pending lane_counts edit so that UpdateAll writes it together with
        ' every other changed table in ReportDataSet.
        Me.Lane_countsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ReportDataSet)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub

End Class
