Imports Microsoft.Reporting.WinForms
Public Class Report_Form
    ' The rows a search found, handed in by Make Report; Nothing reports the whole table.
    Public found_rows() As DataRow

    Private Sub Report_Form_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dispose()
    End Sub

    ''' <summary>
    ''' Report_Form_Load: Form1.reportnum picks the report. Any other value fills no table and
    ''' leaves both hidden viewers hidden. The report holds found_rows when a search handed them
    ''' in, else the whole table.
    ''' </summary>
    Private Sub Report_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If found_rows IsNot Nothing Then
            For Each r As DataRow In found_rows
                ReportDataSet.Tables(r.Table.TableName).ImportRow(r)
            Next
        End If

        Select Case Form1.reportnum
            Case 1
                ' Fill must come before RefreshReport, because the viewer renders only the rows
                ' already in the bound table.
                If found_rows Is Nothing Then Report_Codes_TA.Fill(ReportDataSet.codes)
                RVallUnits.RefreshReport()
                RVallUnits.Visible = True
            Case 2
                If found_rows Is Nothing Then Report_Log_TA.Fill(ReportDataSet.log)
                RVallActivity.RefreshReport()
                RVallActivity.Visible = True
        End Select


    End Sub

End Class
