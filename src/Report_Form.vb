Imports Microsoft.Reporting.WinForms
Public Class Report_Form
    Private Sub Report_Form_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dispose()
    End Sub

    ''' <summary>
    ''' Report_Form_Load: Form1.reportnum picks the report. Any other value fills no table and
    ''' leaves both hidden viewers hidden.
    ''' </summary>
    Private Sub Report_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Select Case Form1.reportnum
            Case 1
                ' Fill must come before RefreshReport, because the viewer renders only the rows
                ' already in the bound table.
                Report_Codes_TA.Fill(ReportDataSet.codes)
                RVallUnits.RefreshReport()
                RVallUnits.Visible = True
            Case 2
                Report_Log_TA.Fill(ReportDataSet.log)
                RVallActivity.RefreshReport()
                RVallActivity.Visible = True
        End Select


    End Sub

End Class
