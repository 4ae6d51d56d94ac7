<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AuctionCodeFrm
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
        Dim AuctionExpoLabel As System.Windows.Forms.Label
        Dim TZLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim AccessZoneLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim StartLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AuctionCodeFrm))
        Me.GarnoNorSettingsDataSet = New GarnoNor.GarnoNorSettingsDataSet()
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SettingsTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter()
        Me.TableAdapterManager = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager()
        Me.SettingsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.SettingsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Code_tb = New System.Windows.Forms.TextBox()
        Me.Codes_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.KeypadDataSet = New GarnoNor.keypadDataSet()
        Me.ExpoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.done_btn = New System.Windows.Forms.Button()
        Me.add_record_btn = New System.Windows.Forms.Button()
        Me.CodesTableAdapter = New GarnoNor.keypadDataSetTableAdapters.codesTableAdapter()
        Me.TableAdapterManager1 = New GarnoNor.keypadDataSetTableAdapters.TableAdapterManager()
        Me.CodesDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Start = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TZnameComboBox = New System.Windows.Forms.ComboBox()
        Me.TimezonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TZ_DataSet = New GarnoNor.TZ_DataSet()
        Me.Name_tb = New System.Windows.Forms.TextBox()
        Me.ZonenameComboBox = New System.Windows.Forms.ComboBox()
        Me.KPZonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KP_BoardsDataSet = New GarnoNor.KP_BoardsDataSet()
        Me.TimezonesTableAdapter = New GarnoNor.TZ_DataSetTableAdapters.timezonesTableAdapter()
        Me.KPZonesTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.KPZonesTableAdapter()
        Me.Delete = New System.Windows.Forms.Button()
        Me.random = New System.Windows.Forms.Button()
        Me.start_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.update_record_btn = New System.Windows.Forms.Button()
        Me.save_add_record_btn = New System.Windows.Forms.Button()
        Me.cancel_btn = New System.Windows.Forms.Button()
        Me.Name_tb_n = New System.Windows.Forms.TextBox()
        Me.Code_tb_n = New System.Windows.Forms.TextBox()
        Me.TZnameComboBox_n = New System.Windows.Forms.ComboBox()
        Me.ZonenameComboBox_n = New System.Windows.Forms.ComboBox()
        Me.random_n = New System.Windows.Forms.Button()
        Me.start_DateTimePicker_n = New System.Windows.Forms.DateTimePicker()
        Me.ExpoDateTimePicker_n = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox = New System.Windows.Forms.GroupBox()
        AuctionExpoLabel = New System.Windows.Forms.Label()
        TZLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        AccessZoneLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        StartLabel = New System.Windows.Forms.Label()
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SettingsBindingNavigator.SuspendLayout()
        CType(Me.Codes_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimezonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KPZonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'AuctionExpoLabel
        '
        AuctionExpoLabel.AutoSize = True
        AuctionExpoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AuctionExpoLabel.Location = New System.Drawing.Point(27, 104)
        AuctionExpoLabel.Name = "AuctionExpoLabel"
        AuctionExpoLabel.Size = New System.Drawing.Size(82, 18)
        AuctionExpoLabel.TabIndex = 5
        AuctionExpoLabel.Text = "Expires on:"
        '
        'TZLabel
        '
        TZLabel.AutoSize = True
        TZLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TZLabel.Location = New System.Drawing.Point(27, 135)
        TZLabel.Name = "TZLabel"
        TZLabel.Size = New System.Drawing.Size(83, 18)
        TZLabel.TabIndex = 9
        TZLabel.Text = "Time Zone:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NameLabel.Location = New System.Drawing.Point(23, 15)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(90, 18)
        NameLabel.TabIndex = 10
        NameLabel.Text = "Unit / Name:"
        '
        'AccessZoneLabel
        '
        AccessZoneLabel.AutoSize = True
        AccessZoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AccessZoneLabel.Location = New System.Drawing.Point(10, 167)
        AccessZoneLabel.Name = "AccessZoneLabel"
        AccessZoneLabel.Size = New System.Drawing.Size(99, 18)
        AccessZoneLabel.TabIndex = 12
        AccessZoneLabel.Text = "Access Zone:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(61, 45)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(48, 18)
        Label1.TabIndex = 16
        Label1.Text = "Code:"
        '
        'StartLabel
        '
        StartLabel.AutoSize = True
        StartLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StartLabel.Location = New System.Drawing.Point(31, 75)
        StartLabel.Name = "StartLabel"
        StartLabel.Size = New System.Drawing.Size(78, 18)
        StartLabel.TabIndex = 16
        StartLabel.Text = "Start Date:"
        '
        'GarnoNorSettingsDataSet
        '
        Me.GarnoNorSettingsDataSet.DataSetName = "GarnoNorSettingsDataSet"
        Me.GarnoNorSettingsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "Settings"
        Me.SettingsBindingSource.DataSource = Me.GarnoNorSettingsDataSet
        '
        'SettingsTableAdapter
        '
        Me.SettingsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.controls_statusTableAdapter = Nothing
        Me.TableAdapterManager.SettingsTableAdapter = Me.SettingsTableAdapter
        Me.TableAdapterManager.SysManTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SettingsBindingNavigator
        '
        Me.SettingsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SettingsBindingNavigator.BindingSource = Me.SettingsBindingSource
        Me.SettingsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SettingsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SettingsBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.SettingsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SettingsBindingNavigatorSaveItem})
        Me.SettingsBindingNavigator.Location = New System.Drawing.Point(9, 87)
        Me.SettingsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SettingsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SettingsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SettingsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SettingsBindingNavigator.Name = "SettingsBindingNavigator"
        Me.SettingsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SettingsBindingNavigator.Size = New System.Drawing.Size(278, 25)
        Me.SettingsBindingNavigator.TabIndex = 0
        Me.SettingsBindingNavigator.Text = "BindingNavigator1"
        Me.SettingsBindingNavigator.Visible = False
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
        'SettingsBindingNavigatorSaveItem
        '
        Me.SettingsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SettingsBindingNavigatorSaveItem.Image = CType(resources.GetObject("SettingsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SettingsBindingNavigatorSaveItem.Name = "SettingsBindingNavigatorSaveItem"
        Me.SettingsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.SettingsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Code_tb
        '
        Me.Code_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "code", True))
        Me.Code_tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code_tb.Location = New System.Drawing.Point(111, 42)
        Me.Code_tb.MaxLength = 10
        Me.Code_tb.Name = "Code_tb"
        Me.Code_tb.Size = New System.Drawing.Size(94, 24)
        Me.Code_tb.TabIndex = 12
        '
        'Codes_BS
        '
        Me.Codes_BS.DataMember = "codes"
        Me.Codes_BS.DataSource = Me.KeypadDataSet
        Me.Codes_BS.Filter = "(unit = 'VISIT')"
        '
        'KeypadDataSet
        '
        Me.KeypadDataSet.DataSetName = "keypadDataSet"
        Me.KeypadDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpoDateTimePicker
        '
        Me.ExpoDateTimePicker.CustomFormat = "MM/dd/yy"
        Me.ExpoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Codes_BS, "Expire", True))
        Me.ExpoDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ExpoDateTimePicker.Location = New System.Drawing.Point(111, 102)
        Me.ExpoDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.ExpoDateTimePicker.MinDate = New Date(2011, 6, 1, 0, 0, 0, 0)
        Me.ExpoDateTimePicker.Name = "ExpoDateTimePicker"
        Me.ExpoDateTimePicker.Size = New System.Drawing.Size(182, 24)
        Me.ExpoDateTimePicker.TabIndex = 6
        Me.ExpoDateTimePicker.Value = New Date(2019, 4, 26, 0, 0, 0, 0)
        '
        'done_btn
        '
        Me.done_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.done_btn.Location = New System.Drawing.Point(381, 149)
        Me.done_btn.Name = "done_btn"
        Me.done_btn.Size = New System.Drawing.Size(93, 23)
        Me.done_btn.TabIndex = 7
        Me.done_btn.Text = "Done"
        Me.done_btn.UseVisualStyleBackColor = True
        '
        'add_record_btn
        '
        Me.add_record_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.add_record_btn.Location = New System.Drawing.Point(381, 15)
        Me.add_record_btn.Name = "add_record_btn"
        Me.add_record_btn.Size = New System.Drawing.Size(93, 23)
        Me.add_record_btn.TabIndex = 9
        Me.add_record_btn.Text = "Add Record"
        Me.add_record_btn.UseVisualStyleBackColor = True
        '
        'CodesTableAdapter
        '
        Me.CodesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AccountTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.changesTableAdapter = Nothing
        Me.TableAdapterManager1.codesTableAdapter = Me.CodesTableAdapter
        Me.TableAdapterManager1.delinquentsTableAdapter = Nothing
        Me.TableAdapterManager1.OnSiteTableAdapter = Nothing
        Me.TableAdapterManager1.TempTZTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = GarnoNor.keypadDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CodesDataGridView
        '
        Me.CodesDataGridView.AllowUserToAddRows = False
        Me.CodesDataGridView.AllowUserToDeleteRows = False
        Me.CodesDataGridView.AllowUserToResizeColumns = False
        Me.CodesDataGridView.AllowUserToResizeRows = False
        Me.CodesDataGridView.AutoGenerateColumns = False
        Me.CodesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CodesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2, Me.Start, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn8})
        Me.CodesDataGridView.DataSource = Me.Codes_BS
        Me.CodesDataGridView.Location = New System.Drawing.Point(2, 202)
        Me.CodesDataGridView.MultiSelect = False
        Me.CodesDataGridView.Name = "CodesDataGridView"
        Me.CodesDataGridView.ReadOnly = True
        Me.CodesDataGridView.RowHeadersWidth = 4
        Me.CodesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CodesDataGridView.ShowCellErrors = False
        Me.CodesDataGridView.ShowCellToolTips = False
        Me.CodesDataGridView.ShowEditingIcon = False
        Me.CodesDataGridView.ShowRowErrors = False
        Me.CodesDataGridView.Size = New System.Drawing.Size(594, 227)
        Me.CodesDataGridView.TabIndex = 9
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "name"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "code"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 8
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'Start
        '
        Me.Start.DataPropertyName = "Start"
        Me.Start.HeaderText = "Start"
        Me.Start.Name = "Start"
        Me.Start.ReadOnly = True
        Me.Start.Width = 65
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Expire"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Expire"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 65
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TZ"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Time Zone"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "AccessZone"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Access Zone"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 125
        '
        'TZnameComboBox
        '
        Me.TZnameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "TZ", True))
        Me.TZnameComboBox.DataSource = Me.TimezonesBindingSource
        Me.TZnameComboBox.DisplayMember = "tzname"
        Me.TZnameComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TZnameComboBox.FormattingEnabled = True
        Me.TZnameComboBox.Location = New System.Drawing.Point(112, 132)
        Me.TZnameComboBox.Name = "TZnameComboBox"
        Me.TZnameComboBox.Size = New System.Drawing.Size(182, 26)
        Me.TZnameComboBox.TabIndex = 15
        '
        'TimezonesBindingSource
        '
        Me.TimezonesBindingSource.DataMember = "timezones"
        Me.TimezonesBindingSource.DataSource = Me.TZ_DataSet
        '
        'TZ_DataSet
        '
        Me.TZ_DataSet.DataSetName = "TZ_DataSet"
        Me.TZ_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Name_tb
        '
        Me.Name_tb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "name", True))
        Me.Name_tb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name_tb.Location = New System.Drawing.Point(111, 12)
        Me.Name_tb.MaxLength = 14
        Me.Name_tb.Name = "Name_tb"
        Me.Name_tb.Size = New System.Drawing.Size(143, 24)
        Me.Name_tb.TabIndex = 11
        '
        'ZonenameComboBox
        '
        Me.ZonenameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Codes_BS, "AccessZone", True))
        Me.ZonenameComboBox.DataSource = Me.KPZonesBindingSource
        Me.ZonenameComboBox.DisplayMember = "ZoneName"
        Me.ZonenameComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZonenameComboBox.FormattingEnabled = True
        Me.ZonenameComboBox.Location = New System.Drawing.Point(111, 164)
        Me.ZonenameComboBox.Name = "ZonenameComboBox"
        Me.ZonenameComboBox.Size = New System.Drawing.Size(182, 26)
        Me.ZonenameComboBox.TabIndex = 13
        '
        'KPZonesBindingSource
        '
        Me.KPZonesBindingSource.DataMember = "KPZones"
        Me.KPZonesBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'KP_BoardsDataSet
        '
        Me.KP_BoardsDataSet.DataSetName = "KP_BoardsDataSet"
        Me.KP_BoardsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TimezonesTableAdapter
        '
        Me.TimezonesTableAdapter.ClearBeforeFill = True
        '
        'KPZonesTableAdapter
        '
        Me.KPZonesTableAdapter.ClearBeforeFill = True
        '
        'Delete
        '
        Me.Delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delete.Location = New System.Drawing.Point(381, 101)
        Me.Delete.Name = "Delete"
        Me.Delete.Size = New System.Drawing.Size(93, 23)
        Me.Delete.TabIndex = 14
        Me.Delete.Text = "Delete"
        Me.Delete.UseVisualStyleBackColor = True
        '
        'random
        '
        Me.random.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.random.Location = New System.Drawing.Point(217, 42)
        Me.random.Name = "random"
        Me.random.Size = New System.Drawing.Size(77, 26)
        Me.random.TabIndex = 15
        Me.random.Text = "Random"
        Me.random.UseVisualStyleBackColor = True
        '
        'start_DateTimePicker
        '
        Me.start_DateTimePicker.CustomFormat = "MM/dd/yy"
        Me.start_DateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Codes_BS, "Start", True))
        Me.start_DateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.start_DateTimePicker.Location = New System.Drawing.Point(111, 72)
        Me.start_DateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.start_DateTimePicker.MinDate = New Date(2011, 6, 1, 0, 0, 0, 0)
        Me.start_DateTimePicker.Name = "start_DateTimePicker"
        Me.start_DateTimePicker.Size = New System.Drawing.Size(182, 24)
        Me.start_DateTimePicker.TabIndex = 18
        Me.start_DateTimePicker.Value = New Date(2019, 4, 26, 0, 0, 0, 0)
        '
        'update_record_btn
        '
        Me.update_record_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_record_btn.Location = New System.Drawing.Point(381, 58)
        Me.update_record_btn.Name = "update_record_btn"
        Me.update_record_btn.Size = New System.Drawing.Size(93, 23)
        Me.update_record_btn.TabIndex = 19
        Me.update_record_btn.Text = "Update Record"
        Me.update_record_btn.UseVisualStyleBackColor = True
        '
        'save_add_record_btn
        '
        Me.save_add_record_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.save_add_record_btn.Location = New System.Drawing.Point(493, 15)
        Me.save_add_record_btn.Name = "save_add_record_btn"
        Me.save_add_record_btn.Size = New System.Drawing.Size(93, 23)
        Me.save_add_record_btn.TabIndex = 20
        Me.save_add_record_btn.Text = "Save"
        Me.save_add_record_btn.UseVisualStyleBackColor = True
        Me.save_add_record_btn.Visible = False
        '
        'cancel_btn
        '
        Me.cancel_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancel_btn.Location = New System.Drawing.Point(493, 58)
        Me.cancel_btn.Name = "cancel_btn"
        Me.cancel_btn.Size = New System.Drawing.Size(93, 23)
        Me.cancel_btn.TabIndex = 21
        Me.cancel_btn.Text = "Cancel"
        Me.cancel_btn.UseVisualStyleBackColor = True
        Me.cancel_btn.Visible = False
        '
        'Name_tb_n
        '
        Me.Name_tb_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name_tb_n.Location = New System.Drawing.Point(112, 12)
        Me.Name_tb_n.MaxLength = 14
        Me.Name_tb_n.Name = "Name_tb_n"
        Me.Name_tb_n.Size = New System.Drawing.Size(142, 24)
        Me.Name_tb_n.TabIndex = 22
        Me.Name_tb_n.Visible = False
        '
        'Code_tb_n
        '
        Me.Code_tb_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Code_tb_n.Location = New System.Drawing.Point(111, 42)
        Me.Code_tb_n.MaxLength = 10
        Me.Code_tb_n.Name = "Code_tb_n"
        Me.Code_tb_n.Size = New System.Drawing.Size(94, 24)
        Me.Code_tb_n.TabIndex = 23
        Me.Code_tb_n.Visible = False
        '
        'TZnameComboBox_n
        '
        Me.TZnameComboBox_n.DataSource = Me.TimezonesBindingSource
        Me.TZnameComboBox_n.DisplayMember = "tzname"
        Me.TZnameComboBox_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TZnameComboBox_n.FormattingEnabled = True
        Me.TZnameComboBox_n.Location = New System.Drawing.Point(112, 132)
        Me.TZnameComboBox_n.Name = "TZnameComboBox_n"
        Me.TZnameComboBox_n.Size = New System.Drawing.Size(182, 26)
        Me.TZnameComboBox_n.TabIndex = 24
        Me.TZnameComboBox_n.Visible = False
        '
        'ZonenameComboBox_n
        '
        Me.ZonenameComboBox_n.DataSource = Me.KPZonesBindingSource
        Me.ZonenameComboBox_n.DisplayMember = "ZoneName"
        Me.ZonenameComboBox_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZonenameComboBox_n.FormattingEnabled = True
        Me.ZonenameComboBox_n.Location = New System.Drawing.Point(111, 164)
        Me.ZonenameComboBox_n.Name = "ZonenameComboBox_n"
        Me.ZonenameComboBox_n.Size = New System.Drawing.Size(182, 26)
        Me.ZonenameComboBox_n.TabIndex = 16
        Me.ZonenameComboBox_n.Visible = False
        '
        'random_n
        '
        Me.random_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.random_n.Location = New System.Drawing.Point(217, 42)
        Me.random_n.Name = "random_n"
        Me.random_n.Size = New System.Drawing.Size(77, 26)
        Me.random_n.TabIndex = 26
        Me.random_n.Text = "Random"
        Me.random_n.UseVisualStyleBackColor = True
        Me.random_n.Visible = False
        '
        'start_DateTimePicker_n
        '
        Me.start_DateTimePicker_n.CustomFormat = "MM/dd/yy"
        Me.start_DateTimePicker_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start_DateTimePicker_n.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.start_DateTimePicker_n.Location = New System.Drawing.Point(111, 72)
        Me.start_DateTimePicker_n.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.start_DateTimePicker_n.MinDate = New Date(2011, 6, 1, 0, 0, 0, 0)
        Me.start_DateTimePicker_n.Name = "start_DateTimePicker_n"
        Me.start_DateTimePicker_n.Size = New System.Drawing.Size(182, 24)
        Me.start_DateTimePicker_n.TabIndex = 13
        Me.start_DateTimePicker_n.Value = New Date(2019, 4, 24, 0, 0, 0, 0)
        Me.start_DateTimePicker_n.Visible = False
        '
        'ExpoDateTimePicker_n
        '
        Me.ExpoDateTimePicker_n.CustomFormat = "MM/dd/yy"
        Me.ExpoDateTimePicker_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpoDateTimePicker_n.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ExpoDateTimePicker_n.Location = New System.Drawing.Point(111, 102)
        Me.ExpoDateTimePicker_n.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.ExpoDateTimePicker_n.MinDate = New Date(2011, 6, 1, 0, 0, 0, 0)
        Me.ExpoDateTimePicker_n.Name = "ExpoDateTimePicker_n"
        Me.ExpoDateTimePicker_n.Size = New System.Drawing.Size(182, 24)
        Me.ExpoDateTimePicker_n.TabIndex = 14
        Me.ExpoDateTimePicker_n.Value = New Date(2019, 4, 24, 0, 0, 0, 0)
        Me.ExpoDateTimePicker_n.Visible = False
        '
        'GroupBox
        '
        Me.GroupBox.Controls.Add(Me.start_DateTimePicker_n)
        Me.GroupBox.Controls.Add(Me.ExpoDateTimePicker_n)
        Me.GroupBox.Controls.Add(Me.Code_tb)
        Me.GroupBox.Controls.Add(Me.ExpoDateTimePicker)
        Me.GroupBox.Controls.Add(Me.random_n)
        Me.GroupBox.Controls.Add(AuctionExpoLabel)
        Me.GroupBox.Controls.Add(Me.ZonenameComboBox_n)
        Me.GroupBox.Controls.Add(Me.TZnameComboBox)
        Me.GroupBox.Controls.Add(Me.TZnameComboBox_n)
        Me.GroupBox.Controls.Add(TZLabel)
        Me.GroupBox.Controls.Add(Me.Code_tb_n)
        Me.GroupBox.Controls.Add(Me.Name_tb)
        Me.GroupBox.Controls.Add(Me.Name_tb_n)
        Me.GroupBox.Controls.Add(NameLabel)
        Me.GroupBox.Controls.Add(Me.ZonenameComboBox)
        Me.GroupBox.Controls.Add(AccessZoneLabel)
        Me.GroupBox.Controls.Add(Me.random)
        Me.GroupBox.Controls.Add(Me.start_DateTimePicker)
        Me.GroupBox.Controls.Add(Label1)
        Me.GroupBox.Controls.Add(StartLabel)
        Me.GroupBox.Location = New System.Drawing.Point(30, -1)
        Me.GroupBox.Name = "GroupBox"
        Me.GroupBox.Size = New System.Drawing.Size(302, 197)
        Me.GroupBox.TabIndex = 29
        Me.GroupBox.TabStop = False
        '
        'AuctionCodeFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(598, 433)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox)
        Me.Controls.Add(Me.cancel_btn)
        Me.Controls.Add(Me.save_add_record_btn)
        Me.Controls.Add(Me.update_record_btn)
        Me.Controls.Add(Me.Delete)
        Me.Controls.Add(Me.CodesDataGridView)
        Me.Controls.Add(Me.add_record_btn)
        Me.Controls.Add(Me.done_btn)
        Me.Controls.Add(Me.SettingsBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AuctionCodeFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Visitor Code Setup"
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SettingsBindingNavigator.ResumeLayout(False)
        Me.SettingsBindingNavigator.PerformLayout()
        CType(Me.Codes_BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KeypadDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimezonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TZ_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KPZonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox.ResumeLayout(False)
        Me.GroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GarnoNorSettingsDataSet As GarnoNor.GarnoNorSettingsDataSet
    Friend WithEvents SettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SettingsTableAdapter As GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter
    Friend WithEvents TableAdapterManager As GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SettingsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents SettingsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Code_tb As System.Windows.Forms.TextBox
    Friend WithEvents ExpoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents done_btn As System.Windows.Forms.Button
    Friend WithEvents add_record_btn As System.Windows.Forms.Button
    Friend WithEvents KeypadDataSet As GarnoNor.keypadDataSet
    Friend WithEvents Codes_BS As System.Windows.Forms.BindingSource
    Friend WithEvents CodesTableAdapter As GarnoNor.keypadDataSetTableAdapters.codesTableAdapter
    Friend WithEvents TableAdapterManager1 As GarnoNor.keypadDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CodesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TZnameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Name_tb As System.Windows.Forms.TextBox
    Friend WithEvents ZonenameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TZ_DataSet As GarnoNor.TZ_DataSet
    Friend WithEvents TimezonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TimezonesTableAdapter As GarnoNor.TZ_DataSetTableAdapters.timezonesTableAdapter
    Friend WithEvents KP_BoardsDataSet As GarnoNor.KP_BoardsDataSet
    Friend WithEvents KPZonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KPZonesTableAdapter As GarnoNor.KP_BoardsDataSetTableAdapters.KPZonesTableAdapter
    Friend WithEvents Delete As System.Windows.Forms.Button
    Friend WithEvents random As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Start As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents start_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents update_record_btn As System.Windows.Forms.Button
    Friend WithEvents save_add_record_btn As System.Windows.Forms.Button
    Friend WithEvents cancel_btn As System.Windows.Forms.Button
    Friend WithEvents Name_tb_n As System.Windows.Forms.TextBox
    Friend WithEvents Code_tb_n As System.Windows.Forms.TextBox
    Friend WithEvents TZnameComboBox_n As System.Windows.Forms.ComboBox
    Friend WithEvents ZonenameComboBox_n As System.Windows.Forms.ComboBox
    Friend WithEvents random_n As System.Windows.Forms.Button
    Friend WithEvents start_DateTimePicker_n As System.Windows.Forms.DateTimePicker
    Friend WithEvents ExpoDateTimePicker_n As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox As System.Windows.Forms.GroupBox
End Class
