<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sites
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
        Dim UsemultisitesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sites))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SitesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.SitesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SitesDataSet = New GarnoNor.SitesDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripUNDO_btn = New System.Windows.Forms.ToolStripButton()
        Me.SitesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SitesDataGridView = New System.Windows.Forms.DataGridView()
        Me.done_btn = New System.Windows.Forms.Button()
        Me.UsemultisitesCheckBox = New System.Windows.Forms.CheckBox()
        Me.CurrentSiteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SitesTableAdapter = New GarnoNor.SitesDataSetTableAdapters.SitesTableAdapter()
        Me.TableAdapterManager = New GarnoNor.SitesDataSetTableAdapters.TableAdapterManager()
        Me.CurrentSiteTableAdapter = New GarnoNor.SitesDataSetTableAdapters.CurrentSiteTableAdapter()
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Site_code = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Site_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Site_path = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.site_interfacedir = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.makeshortcut = New System.Windows.Forms.DataGridViewButtonColumn()
        UsemultisitesLabel = New System.Windows.Forms.Label()
        CType(Me.SitesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SitesBindingNavigator.SuspendLayout()
        CType(Me.SitesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SitesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrentSiteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UsemultisitesLabel
        '
        UsemultisitesLabel.AutoSize = True
        UsemultisitesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UsemultisitesLabel.Location = New System.Drawing.Point(460, 7)
        UsemultisitesLabel.Name = "UsemultisitesLabel"
        UsemultisitesLabel.Size = New System.Drawing.Size(99, 16)
        UsemultisitesLabel.TabIndex = 7
        UsemultisitesLabel.Text = "Use Multi Sites:"
        '
        'SitesBindingNavigator
        '
        Me.SitesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SitesBindingNavigator.BindingSource = Me.SitesBindingSource
        Me.SitesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SitesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SitesBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.SitesBindingNavigator.Enabled = False
        Me.SitesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripUNDO_btn, Me.SitesBindingNavigatorSaveItem})
        Me.SitesBindingNavigator.Location = New System.Drawing.Point(1, 2)
        Me.SitesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SitesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SitesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SitesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SitesBindingNavigator.Name = "SitesBindingNavigator"
        Me.SitesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SitesBindingNavigator.Size = New System.Drawing.Size(301, 25)
        Me.SitesBindingNavigator.TabIndex = 1
        Me.SitesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'SitesBindingSource
        '
        Me.SitesBindingSource.DataMember = "Sites"
        Me.SitesBindingSource.DataSource = Me.SitesDataSet
        '
        'SitesDataSet
        '
        Me.SitesDataSet.DataSetName = "SitesDataSet"
        Me.SitesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripUNDO_btn
        '
        Me.ToolStripUNDO_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripUNDO_btn.Enabled = False
        Me.ToolStripUNDO_btn.Image = CType(resources.GetObject("ToolStripUNDO_btn.Image"), System.Drawing.Image)
        Me.ToolStripUNDO_btn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripUNDO_btn.Name = "ToolStripUNDO_btn"
        Me.ToolStripUNDO_btn.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripUNDO_btn.Text = "ToolStripButton1"
        '
        'SitesBindingNavigatorSaveItem
        '
        Me.SitesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SitesBindingNavigatorSaveItem.Enabled = False
        Me.SitesBindingNavigatorSaveItem.Image = CType(resources.GetObject("SitesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SitesBindingNavigatorSaveItem.Name = "SitesBindingNavigatorSaveItem"
        Me.SitesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.SitesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'SitesDataGridView
        '
        Me.SitesDataGridView.AllowUserToAddRows = False
        Me.SitesDataGridView.AllowUserToDeleteRows = False
        Me.SitesDataGridView.AllowUserToResizeColumns = False
        Me.SitesDataGridView.AllowUserToResizeRows = False
        Me.SitesDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SitesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SitesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SitesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Site_code, Me.Site_name, Me.Site_path, Me.site_interfacedir, Me.makeshortcut})
        Me.SitesDataGridView.DataSource = Me.SitesBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SitesDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.SitesDataGridView.Location = New System.Drawing.Point(1, 28)
        Me.SitesDataGridView.MultiSelect = False
        Me.SitesDataGridView.Name = "SitesDataGridView"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SitesDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SitesDataGridView.RowHeadersVisible = False
        Me.SitesDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SitesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.SitesDataGridView.Size = New System.Drawing.Size(974, 228)
        Me.SitesDataGridView.TabIndex = 2
        '
        'done_btn
        '
        Me.done_btn.Location = New System.Drawing.Point(700, 261)
        Me.done_btn.Name = "done_btn"
        Me.done_btn.Size = New System.Drawing.Size(75, 31)
        Me.done_btn.TabIndex = 7
        Me.done_btn.Text = "Done"
        Me.done_btn.UseVisualStyleBackColor = True
        '
        'UsemultisitesCheckBox
        '
        Me.UsemultisitesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CurrentSiteBindingSource, "usemultisites", True))
        Me.UsemultisitesCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsemultisitesCheckBox.Location = New System.Drawing.Point(563, 2)
        Me.UsemultisitesCheckBox.Name = "UsemultisitesCheckBox"
        Me.UsemultisitesCheckBox.Size = New System.Drawing.Size(23, 24)
        Me.UsemultisitesCheckBox.TabIndex = 8
        Me.UsemultisitesCheckBox.UseVisualStyleBackColor = True
        '
        'CurrentSiteBindingSource
        '
        Me.CurrentSiteBindingSource.DataMember = "CurrentSite"
        Me.CurrentSiteBindingSource.DataSource = Me.SitesDataSet
        '
        'SitesTableAdapter
        '
        Me.SitesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CurrentSiteTableAdapter = Me.CurrentSiteTableAdapter
        Me.TableAdapterManager.SitesTableAdapter = Me.SitesTableAdapter
        Me.TableAdapterManager.UpdateOrder = GarnoNor.SitesDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CurrentSiteTableAdapter
        '
        Me.CurrentSiteTableAdapter.ClearBeforeFill = True
        '
        'FolderBrowserDialog
        '
        Me.FolderBrowserDialog.SelectedPath = "C:\GarnoNor\Sites\001\KPCgate"
        Me.FolderBrowserDialog.ShowNewFolderButton = False
        '
        'Site_code
        '
        Me.Site_code.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Site_code.DataPropertyName = "Site_code"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Site_code.DefaultCellStyle = DataGridViewCellStyle4
        Me.Site_code.HeaderText = "Site ID"
        Me.Site_code.Items.AddRange(New Object() {"001", "002", "003", "004", "005", "006", "007", "008", "009", "010"})
        Me.Site_code.Name = "Site_code"
        Me.Site_code.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Site_code.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Site_code.Width = 75
        '
        'Site_name
        '
        Me.Site_name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Site_name.DataPropertyName = "Site_name"
        Me.Site_name.HeaderText = "Site Name"
        Me.Site_name.MaxInputLength = 25
        Me.Site_name.Name = "Site_name"
        Me.Site_name.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Site_name.Width = 240
        '
        'Site_path
        '
        Me.Site_path.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Site_path.DataPropertyName = "Site_path"
        Me.Site_path.HeaderText = "Site Path"
        Me.Site_path.MaxInputLength = 50
        Me.Site_path.Name = "Site_path"
        Me.Site_path.ReadOnly = True
        Me.Site_path.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Site_path.Width = 240
        '
        'site_interfacedir
        '
        Me.site_interfacedir.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.site_interfacedir.DataPropertyName = "site_interfacedir"
        Me.site_interfacedir.DefaultCellStyle = DataGridViewCellStyle5
        Me.site_interfacedir.HeaderText = "Interface Folder"
        Me.site_interfacedir.Name = "site_interfacedir"
        Me.site_interfacedir.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.site_interfacedir.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'makeshortcut
        '
        Me.makeshortcut.HeaderText = "Shortcuts"
        Me.makeshortcut.Name = "makeshortcut"
        Me.makeshortcut.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.makeshortcut.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.makeshortcut.Text = "Make Shortcut"
        Me.makeshortcut.UseColumnTextForButtonValue = True
        Me.makeshortcut.Width = 115
        '
        'Sites
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(975, 297)
        Me.ControlBox = False
        Me.Controls.Add(UsemultisitesLabel)
        Me.Controls.Add(Me.UsemultisitesCheckBox)
        Me.Controls.Add(Me.done_btn)
        Me.Controls.Add(Me.SitesDataGridView)
        Me.Controls.Add(Me.SitesBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Sites"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sites"
        CType(Me.SitesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SitesBindingNavigator.ResumeLayout(False)
        Me.SitesBindingNavigator.PerformLayout()
        CType(Me.SitesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SitesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrentSiteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SitesDataSet As SitesDataSet
    Friend WithEvents SitesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SitesTableAdapter As SitesDataSetTableAdapters.SitesTableAdapter
    Friend WithEvents TableAdapterManager As SitesDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SitesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SitesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SitesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripUNDO_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents Sites_settingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurrentSiteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurrentSiteTableAdapter As GarnoNor.SitesDataSetTableAdapters.CurrentSiteTableAdapter
    Friend WithEvents done_btn As System.Windows.Forms.Button
    Friend WithEvents UsemultisitesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Site_code As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Site_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Site_path As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents site_interfacedir As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents makeshortcut As System.Windows.Forms.DataGridViewButtonColumn
End Class
