' Loads count history into typed datasets when the form opens, saves edited rows back through the
' table adapter manager, and opens counts_history_report as a modal dialog when a grid cell is
' double-clicked.
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Win32
Imports MySql.Data.MySqlClient
Public Class count_history
    'Closes the Form
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    'Closes the Form
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub Counts_historyBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ValidateActive(Me)
        ' Commits the grid's pending edit into the dataset first, otherwise UpdateAll would not
        ' see the row being edited.
        Me.Counts_historyBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ReportDataSet)

    End Sub

    Private Sub count_history_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills three tables from two datasets in turn, so their data is loaded before the form is
        ' first shown.
        Me.CountsTableAdapter.Fill(Me.KP_BoardsDataSet.counts)
        Me.Counts_history_reportTableAdapter.Fill(Me.ReportDataSet.counts_history_report)
        Me.Counts_historyTableAdapter.Fill(Me.ReportDataSet.counts_history)
    End Sub

    Private Sub Counts_historyDataGridView_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Counts_historyDataGridView.CellMouseDoubleClick
        ' ShowDialog blocks this form until the report is closed.
        counts_history_report.ShowDialog()
    End Sub
End Class
