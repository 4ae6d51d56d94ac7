' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer control), a report renderer that NuGet
' does not serve. It renders no .rdlc layout: it shows, plainly, the rows of each data source that
' the form hands it, one grid a data source, when the form calls RefreshReport.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits System.Windows.Forms.UserControl

        Public ReadOnly Property LocalReport As New LocalReport()
        Public ReadOnly Property ServerReport As New ServerReport()

        Public Sub RefreshReport()
            Controls.Clear()
            For Each source As ReportDataSource In LocalReport.DataSources
                Dim grid As New System.Windows.Forms.DataGridView()
                grid.Name = source.Name
                grid.ReadOnly = True
                grid.Dock = System.Windows.Forms.DockStyle.Top
                grid.DataSource = source.Value
                Controls.Add(grid)
            Next
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)()
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class
End Namespace
