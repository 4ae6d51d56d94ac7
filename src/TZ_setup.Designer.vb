<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TZ_setup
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

        Me.TZ_DataSet = New GarnoNor.TZ_DataSet()
        Me.TimezonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TimezonesTableAdapter = New GarnoNor.TZ_DataSetTableAdapters.timezonesTableAdapter()
        Me.TimezonesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.TimezonesDataGridView = New System.Windows.Forms.DataGridView()
        Me.tzname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tzsun1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tzsun2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tzweek1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tzweek2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tzsat1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tzsat2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.done = New System.Windows.Forms.Button()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimezonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimezonesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TimezonesBindingNavigator.SuspendLayout()
        CType(Me.TimezonesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TZ_DataSet
        '
        Me.TZ_DataSet.DataSetName = "TZ_DataSet"
        Me.TZ_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TimezonesBindingSource
        '
        Me.TimezonesBindingSource.DataMember = "timezones"
        Me.TimezonesBindingSource.DataSource = Me.TZ_DataSet
        '
        'TimezonesTableAdapter
        '
        Me.TimezonesTableAdapter.ClearBeforeFill = True
        '
        'TimezonesBindingNavigator
        '
        Me.TimezonesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TimezonesBindingNavigator.BindingSource = Me.TimezonesBindingSource
        Me.TimezonesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TimezonesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TimezonesBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.TimezonesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorCountItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.TimezonesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TimezonesBindingNavigator.MoveFirstItem = Nothing
        Me.TimezonesBindingNavigator.MoveLastItem = Nothing
        Me.TimezonesBindingNavigator.MoveNextItem = Nothing
        Me.TimezonesBindingNavigator.MovePreviousItem = Nothing
        Me.TimezonesBindingNavigator.Name = "TimezonesBindingNavigator"
        Me.TimezonesBindingNavigator.PositionItem = Nothing
        Me.TimezonesBindingNavigator.Size = New System.Drawing.Size(200, 25)
        Me.TimezonesBindingNavigator.TabIndex = 0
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
        'TimezonesDataGridView
        '
        Me.TimezonesDataGridView.AllowUserToAddRows = False
        Me.TimezonesDataGridView.AllowUserToDeleteRows = False
        Me.TimezonesDataGridView.AutoGenerateColumns = False
        Me.TimezonesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TimezonesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tzname, Me.tzsun1, Me.tzsun2, Me.tzweek1, Me.tzweek2, Me.tzsat1, Me.tzsat2})
        Me.TimezonesDataGridView.DataSource = Me.TimezonesBindingSource
        Me.TimezonesDataGridView.Location = New System.Drawing.Point(4, 28)
        Me.TimezonesDataGridView.Name = "TimezonesDataGridView"
        Me.TimezonesDataGridView.Size = New System.Drawing.Size(632, 234)
        Me.TimezonesDataGridView.TabIndex = 1
        '
        'tzname
        '
        Me.tzname.DataPropertyName = "tzname"
        Me.tzname.HeaderText = "Name"
        Me.tzname.Name = "tzname"
        Me.tzname.Width = 140
        '
        'tzsun1
        '
        Me.tzsun1.DataPropertyName = "tzsun1"
        Me.tzsun1.HeaderText = "Sun Start"
        Me.tzsun1.Name = "tzsun1"
        Me.tzsun1.Width = 75
        '
        'tzsun2
        '
        Me.tzsun2.DataPropertyName = "tzsun2"
        Me.tzsun2.HeaderText = "Sun End"
        Me.tzsun2.Name = "tzsun2"
        Me.tzsun2.Width = 75
        '
        'tzweek1
        '
        Me.tzweek1.DataPropertyName = "tzweek1"
        Me.tzweek1.HeaderText = "Mon-Fri Start"
        Me.tzweek1.Name = "tzweek1"
        Me.tzweek1.Width = 75
        '
        'tzweek2
        '
        Me.tzweek2.DataPropertyName = "tzweek2"
        Me.tzweek2.HeaderText = "Mon-Fri End"
        Me.tzweek2.Name = "tzweek2"
        Me.tzweek2.Width = 75
        '
        'tzsat1
        '
        Me.tzsat1.DataPropertyName = "tzsat1"
        Me.tzsat1.HeaderText = "Sat Start"
        Me.tzsat1.Name = "tzsat1"
        Me.tzsat1.Width = 75
        '
        'tzsat2
        '
        Me.tzsat2.DataPropertyName = "tzsat2"
        Me.tzsat2.HeaderText = "Sat End"
        Me.tzsat2.Name = "tzsat2"
        Me.tzsat2.Width = 75
        '
        'done
        '
        Me.done.Location = New System.Drawing.Point(556, 267)
        Me.done.Name = "done"
        Me.done.Size = New System.Drawing.Size(75, 25)
        Me.done.TabIndex = 2
        Me.done.Text = "Done"
        Me.done.UseVisualStyleBackColor = True
        '
        'TZ_setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 300)
        Me.Controls.Add(Me.TimezonesBindingNavigator)
        Me.Controls.Add(Me.TimezonesDataGridView)
        Me.Controls.Add(Me.done)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TZ_setup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Time Zones"
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimezonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimezonesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TimezonesBindingNavigator.ResumeLayout(False)
        Me.TimezonesBindingNavigator.PerformLayout()
        CType(Me.TimezonesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TZ_DataSet As GarnoNor.TZ_DataSet
    Friend WithEvents TimezonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TimezonesTableAdapter As GarnoNor.TZ_DataSetTableAdapters.timezonesTableAdapter
    Friend WithEvents TimezonesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TimezonesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents tzname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tzsun1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tzsun2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tzweek1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tzweek2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tzsat1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tzsat2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents done As System.Windows.Forms.Button
End Class
