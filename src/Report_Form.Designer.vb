<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Report_Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.RVUnitActivity = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RVallActivity = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.RVallUnits = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.keypadDataSet = New GarnoNor.keypadDataSet()
        Me.codesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportDataSet = New GarnoNor.ReportDataSet()
        Me.Report_Log_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.Report_Codes_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.Report_Codes_TA = New GarnoNor.ReportDataSetTableAdapters.codesTableAdapter()
        Me.Report_TAM = New GarnoNor.ReportDataSetTableAdapters.TableAdapterManager()
        Me.Report_Log_TA = New GarnoNor.ReportDataSetTableAdapters.logTableAdapter()
        Me.codesTableAdapter = New GarnoNor.ReportDataSetTableAdapters.codesTableAdapter()
        CType(Me.keypadDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.codesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Log_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_Codes_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RVUnitActivity
        '
        Me.RVUnitActivity.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = Nothing
        Me.RVUnitActivity.LocalReport.DataSources.Add(ReportDataSource2)
        Me.RVUnitActivity.LocalReport.ReportEmbeddedResource = "GarnoNor.Keypad Activity by Unit.rdlc"
        Me.RVUnitActivity.Location = New System.Drawing.Point(0, 0)
        Me.RVUnitActivity.Name = "RVUnitActivity"
        Me.RVUnitActivity.ServerReport.BearerToken = Nothing
        Me.RVUnitActivity.Size = New System.Drawing.Size(1053, 584)
        Me.RVUnitActivity.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(371, 552)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(313, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "CLOSE REPORT"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'RVallActivity
        '
        Me.RVallActivity.AutoScroll = True
        Me.RVallActivity.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.RVallActivity.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "DataSet1"
        ReportDataSource4.Value = Me.Report_Log_BS
        Me.RVallActivity.LocalReport.DataSources.Add(ReportDataSource4)
        Me.RVallActivity.LocalReport.ReportEmbeddedResource = "GarnoNor.Keypad activity.rdlc"
        Me.RVallActivity.Location = New System.Drawing.Point(0, 0)
        Me.RVallActivity.Name = "RVallActivity"
        Me.RVallActivity.ServerReport.BearerToken = Nothing
        Me.RVallActivity.Size = New System.Drawing.Size(1053, 584)
        Me.RVallActivity.TabIndex = 2
        Me.RVallActivity.Visible = False
        '
        'RVallUnits
        '
        Me.RVallUnits.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "DataSet1"
        ReportDataSource5.Value = Me.codesBindingSource
        Me.RVallUnits.LocalReport.DataSources.Add(ReportDataSource5)
        Me.RVallUnits.LocalReport.ReportEmbeddedResource = "GarnoNor.allunitsreport.rdlc"
        Me.RVallUnits.Location = New System.Drawing.Point(0, 0)
        Me.RVallUnits.Name = "RVallUnits"
        Me.RVallUnits.ServerReport.BearerToken = Nothing
        Me.RVallUnits.Size = New System.Drawing.Size(1053, 584)
        Me.RVallUnits.TabIndex = 3
        Me.RVallUnits.Visible = False
        '
        'keypadDataSet
        '
        Me.keypadDataSet.DataSetName = "keypadDataSet"
        Me.keypadDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'codesBindingSource
        '
        Me.codesBindingSource.DataMember = "codes"
        Me.codesBindingSource.DataSource = Me.ReportDataSet
        '
        'ReportDataSet
        '
        Me.ReportDataSet.DataSetName = "ReportDataSet"
        Me.ReportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Report_Log_BS
        '
        Me.Report_Log_BS.DataMember = "log"
        Me.Report_Log_BS.DataSource = Me.ReportDataSet
        '
        'Report_Codes_BS
        '
        Me.Report_Codes_BS.DataMember = "codes"
        Me.Report_Codes_BS.DataSource = Me.ReportDataSet
        '
        'Report_Codes_TA
        '
        Me.Report_Codes_TA.ClearBeforeFill = True
        '
        'Report_TAM
        '
        Me.Report_TAM.BackupDataSetBeforeUpdate = False
        Me.Report_TAM.codesTableAdapter = Me.Report_Codes_TA
        Me.Report_TAM.counts_history_reportTableAdapter = Nothing
        Me.Report_TAM.counts_historyTableAdapter = Nothing
        Me.Report_TAM.lane_countsTableAdapter = Nothing
        Me.Report_TAM.logTableAdapter = Me.Report_Log_TA
        Me.Report_TAM.total_countsTableAdapter = Nothing
        Me.Report_TAM.UpdateOrder = GarnoNor.ReportDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Report_Log_TA
        '
        Me.Report_Log_TA.ClearBeforeFill = True
        '
        'codesTableAdapter
        '
        Me.codesTableAdapter.ClearBeforeFill = True
        '
        'Report_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1053, 584)
        Me.Controls.Add(Me.RVallUnits)
        Me.Controls.Add(Me.RVallActivity)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RVUnitActivity)
        Me.Name = "Report_Form"
        Me.Text = "Report"
        CType(Me.keypadDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.codesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Log_BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_Codes_BS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RVUnitActivity As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RVallActivity As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents RVallUnits As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportDataSet As GarnoNor.ReportDataSet
    Friend WithEvents Report_Codes_BS As System.Windows.Forms.BindingSource
    Friend WithEvents Report_Codes_TA As GarnoNor.ReportDataSetTableAdapters.codesTableAdapter
    Friend WithEvents Report_TAM As GarnoNor.ReportDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Report_Log_TA As GarnoNor.ReportDataSetTableAdapters.logTableAdapter
    Friend WithEvents Report_Log_BS As System.Windows.Forms.BindingSource
    Friend WithEvents keypadDataSet As GarnoNor.keypadDataSet
    Friend WithEvents codesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents codesTableAdapter As GarnoNor.ReportDataSetTableAdapters.codesTableAdapter
End Class
