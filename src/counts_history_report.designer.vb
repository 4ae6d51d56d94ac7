<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class counts_history_report
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.counts_history_reportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New GarnoNor.ReportDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.counts_history_reportTableAdapter = New GarnoNor.ReportDataSetTableAdapters.counts_history_reportTableAdapter()
        Me.Counts_historyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Counts_historyTableAdapter = New GarnoNor.ReportDataSetTableAdapters.counts_historyTableAdapter()
        Me.TableAdapterManager = New GarnoNor.ReportDataSetTableAdapters.TableAdapterManager()
        CType(Me.counts_history_reportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Counts_historyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'counts_history_reportBindingSource
        '
        Me.counts_history_reportBindingSource.DataMember = "counts_history_report"
        Me.counts_history_reportBindingSource.DataSource = Me.ReportDataSet
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "ReportDataSet"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "count_history_dataset"
        ReportDataSource1.Value = Me.counts_history_reportBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GarnoNor.count_history_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1325, 887)
        Me.ReportViewer1.TabIndex = 0
        '
        'counts_history_reportTableAdapter
        '
        Me.counts_history_reportTableAdapter.ClearBeforeFill = True
        '
        'Counts_historyBindingSource
        '
        Me.Counts_historyBindingSource.DataMember = "counts_history"
        Me.Counts_historyBindingSource.DataSource = Me.ReportDataSet
        '
        'Counts_historyTableAdapter
        '
        Me.Counts_historyTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.codesTableAdapter = Nothing
        Me.TableAdapterManager.counts_history_reportTableAdapter = Me.counts_history_reportTableAdapter
        Me.TableAdapterManager.counts_historyTableAdapter = Me.Counts_historyTableAdapter
        Me.TableAdapterManager.lane_countsTableAdapter = Nothing
        Me.TableAdapterManager.logTableAdapter = Nothing
        Me.TableAdapterManager.total_countsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GarnoNor.ReportDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'counts_history_report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1325, 887)
        Me.Controls.Add(Me.ReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "counts_history_report"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "counts_history_report"
        CType(Me.counts_history_reportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Counts_historyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents counts_history_reportBindingSource As BindingSource
    Friend WithEvents ReportDataSet As ReportDataSet
    Friend WithEvents counts_history_reportTableAdapter As ReportDataSetTableAdapters.counts_history_reportTableAdapter
    Friend WithEvents Counts_historyBindingSource As BindingSource
    Friend WithEvents Counts_historyTableAdapter As ReportDataSetTableAdapters.counts_historyTableAdapter
    Friend WithEvents TableAdapterManager As ReportDataSetTableAdapters.TableAdapterManager
End Class
