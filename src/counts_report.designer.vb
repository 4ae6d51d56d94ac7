<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class counts_report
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Lane_countsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New GarnoNor.ReportDataSet()
        Me.Total_countsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lane_countsTableAdapter = New GarnoNor.ReportDataSetTableAdapters.lane_countsTableAdapter()
        Me.Total_countsTableAdapter = New GarnoNor.ReportDataSetTableAdapters.total_countsTableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TableAdapterManager = New GarnoNor.ReportDataSetTableAdapters.TableAdapterManager()
        CType(Me.Lane_countsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Total_countsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lane_countsBindingSource
        '
        Me.Lane_countsBindingSource.DataMember = "lane_counts"
        Me.Lane_countsBindingSource.DataSource = Me.ReportDataSet
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "ReportDataSet"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Total_countsBindingSource
        '
        Me.Total_countsBindingSource.DataMember = "total_counts"
        Me.Total_countsBindingSource.DataSource = Me.ReportDataSet
        '
        'Lane_countsTableAdapter
        '
        Me.Lane_countsTableAdapter.ClearBeforeFill = True
        '
        'Total_countsTableAdapter
        '
        Me.Total_countsTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "lane_counts_DataSet"
        ReportDataSource1.Value = Me.Lane_countsBindingSource
        ReportDataSource2.Name = "total_counts_Dataset"
        ReportDataSource2.Value = Me.Total_countsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GarnoNor.Count_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(877, 636)
        Me.ReportViewer1.TabIndex = 0
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.codesTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.counts_history_reportTableAdapter = Nothing
        Me.TableAdapterManager.counts_historyTableAdapter = Nothing
        Me.TableAdapterManager.lane_countsTableAdapter = Nothing
        Me.TableAdapterManager.logTableAdapter = Nothing
        Me.TableAdapterManager.total_countsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GarnoNor.ReportDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'counts_report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(877, 636)
        Me.Controls.Add(Me.ReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "counts_report"
        Me.Text = "Counts Snapshot Report"
        CType(Me.Lane_countsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Total_countsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportDataSet As GarnoNor.ReportDataSet
    Friend WithEvents Lane_countsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lane_countsTableAdapter As GarnoNor.ReportDataSetTableAdapters.lane_countsTableAdapter
    Friend WithEvents TableAdapterManager As GarnoNor.ReportDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Total_countsTableAdapter As GarnoNor.ReportDataSetTableAdapters.total_countsTableAdapter
    Friend WithEvents Total_countsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
