<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Nontenant_codes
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

        Me.KeypadDataSet = New GarnoNor.keypadDataSet()
        Me.TZ_DataSet = New GarnoNor.TZ_DataSet()
        Me.KP_BoardsDataSet = New GarnoNor.KP_BoardsDataSet()
        Me.CodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TimezonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KPZonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodesTableAdapter = New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter()
        Me.TimezonesTableAdapter = New GarnoNor.TZ_DataSetTableAdapters.timezonesTableAdapter()
        Me.KPZonesTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.KPZonesTableAdapter()
        Me.CodesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.CodesDataGridView = New System.Windows.Forms.DataGridView()
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.name_col = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.status = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TZ = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.AccessZone = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Start = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expire = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.done = New System.Windows.Forms.Button()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimezonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KPZonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CodesBindingNavigator.SuspendLayout()
        CType(Me.CodesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KeypadDataSet
        '
        Me.KeypadDataSet.DataSetName = "keypadDataSet"
        Me.KeypadDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TZ_DataSet
        '
        Me.TZ_DataSet.DataSetName = "TZ_DataSet"
        Me.TZ_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KP_BoardsDataSet
        '
        Me.KP_BoardsDataSet.DataSetName = "KP_BoardsDataSet"
        Me.KP_BoardsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CodesBindingSource
        '
        Me.CodesBindingSource.DataMember = "codes"
        Me.CodesBindingSource.DataSource = Me.KeypadDataSet
        Me.CodesBindingSource.Filter = "Nontenant = 'Non Tenant'"
        '
        'TimezonesBindingSource
        '
        Me.TimezonesBindingSource.DataMember = "timezones"
        Me.TimezonesBindingSource.DataSource = Me.TZ_DataSet
        '
        'KPZonesBindingSource
        '
        Me.KPZonesBindingSource.DataMember = "KPZones"
        Me.KPZonesBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'CodesTableAdapter
        '
        Me.CodesTableAdapter.ClearBeforeFill = True
        '
        'TimezonesTableAdapter
        '
        Me.TimezonesTableAdapter.ClearBeforeFill = True
        '
        'KPZonesTableAdapter
        '
        Me.KPZonesTableAdapter.ClearBeforeFill = True
        '
        'CodesBindingNavigator
        '
        Me.CodesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CodesBindingNavigator.BindingSource = Me.CodesBindingSource
        Me.CodesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CodesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CodesBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.CodesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.CodesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CodesBindingNavigator.MoveFirstItem = Nothing
        Me.CodesBindingNavigator.MoveLastItem = Nothing
        Me.CodesBindingNavigator.MoveNextItem = Nothing
        Me.CodesBindingNavigator.MovePreviousItem = Nothing
        Me.CodesBindingNavigator.Name = "CodesBindingNavigator"
        Me.CodesBindingNavigator.PositionItem = Nothing
        Me.CodesBindingNavigator.Size = New System.Drawing.Size(200, 25)
        Me.CodesBindingNavigator.TabIndex = 0
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'CodesDataGridView
        '
        Me.CodesDataGridView.AllowUserToAddRows = False
        Me.CodesDataGridView.AllowUserToDeleteRows = False
        Me.CodesDataGridView.AutoGenerateColumns = False
        Me.CodesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CodesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.unit, Me.code, Me.name_col, Me.status, Me.TZ, Me.AccessZone, Me.Start, Me.Expire})
        Me.CodesDataGridView.DataSource = Me.CodesBindingSource
        Me.CodesDataGridView.Location = New System.Drawing.Point(4, 28)
        Me.CodesDataGridView.Name = "CodesDataGridView"
        Me.CodesDataGridView.Size = New System.Drawing.Size(752, 294)
        Me.CodesDataGridView.TabIndex = 1
        '
        'unit
        '
        Me.unit.DataPropertyName = "unit"
        Me.unit.HeaderText = "Unit"
        Me.unit.Name = "unit"
        Me.unit.Width = 60
        '
        'code
        '
        Me.code.DataPropertyName = "code"
        Me.code.HeaderText = "Code"
        Me.code.Name = "code"
        Me.code.Width = 90
        '
        'name_col
        '
        Me.name_col.DataPropertyName = "name"
        Me.name_col.HeaderText = "Name"
        Me.name_col.Name = "name_col"
        Me.name_col.Width = 140
        '
        'status
        '
        Me.status.DataPropertyName = "status"
        Me.status.Items.AddRange(New Object() {"Vacant", "Current", "Payment Due", "Non Tenant", "Locked Out", "Auto Expire", "Valid", "Latch Code"})
        Me.status.HeaderText = "Status"
        Me.status.Name = "status"
        Me.status.Width = 100
        '
        'TZ
        '
        Me.TZ.DataPropertyName = "TZ"
        Me.TZ.DataSource = Me.TimezonesBindingSource
        Me.TZ.DisplayMember = "tzname"
        Me.TZ.ValueMember = "tzname"
        Me.TZ.HeaderText = "Time Zone"
        Me.TZ.Name = "TZ"
        Me.TZ.Width = 110
        '
        'AccessZone
        '
        Me.AccessZone.DataPropertyName = "AccessZone"
        Me.AccessZone.DataSource = Me.KPZonesBindingSource
        Me.AccessZone.DisplayMember = "ZoneName"
        Me.AccessZone.ValueMember = "ZoneName"
        Me.AccessZone.HeaderText = "Access Zone"
        Me.AccessZone.Name = "AccessZone"
        Me.AccessZone.Width = 110
        '
        'Start
        '
        Me.Start.DataPropertyName = "Start"
        Me.Start.HeaderText = "Start"
        Me.Start.Name = "Start"
        Me.Start.Width = 70
        '
        'Expire
        '
        Me.Expire.DataPropertyName = "Expire"
        Me.Expire.HeaderText = "Expire"
        Me.Expire.Name = "Expire"
        Me.Expire.Width = 70
        '
        'done
        '
        Me.done.Location = New System.Drawing.Point(676, 327)
        Me.done.Name = "done"
        Me.done.Size = New System.Drawing.Size(75, 25)
        Me.done.TabIndex = 2
        Me.done.Text = "Done"
        Me.done.UseVisualStyleBackColor = True
        '
        'Nontenant_codes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 360)
        Me.Controls.Add(Me.CodesBindingNavigator)
        Me.Controls.Add(Me.CodesDataGridView)
        Me.Controls.Add(Me.done)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Nontenant_codes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Non-Tenant Codes"
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimezonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KPZonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CodesBindingNavigator.ResumeLayout(False)
        Me.CodesBindingNavigator.PerformLayout()
        CType(Me.CodesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KeypadDataSet As GarnoNor.keypadDataSet
    Friend WithEvents TZ_DataSet As GarnoNor.TZ_DataSet
    Friend WithEvents KP_BoardsDataSet As GarnoNor.KP_BoardsDataSet
    Friend WithEvents CodesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TimezonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KPZonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodesTableAdapter As GarnoNor.keypadDataSetTableAdapters.codesTableAdapter
    Friend WithEvents TimezonesTableAdapter As GarnoNor.TZ_DataSetTableAdapters.timezonesTableAdapter
    Friend WithEvents KPZonesTableAdapter As GarnoNor.KP_BoardsDataSetTableAdapters.KPZonesTableAdapter
    Friend WithEvents CodesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CodesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents name_col As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents status As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents TZ As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents AccessZone As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Start As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expire As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents done As System.Windows.Forms.Button
End Class
