<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RelayControls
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
        Dim Sm_r1_nameLabel As System.Windows.Forms.Label
        Dim Sm_r2_nameLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RelayControls))
        Me.SettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GarnoNorSettingsDataSet = New GarnoNor.GarnoNorSettingsDataSet()
        Me.BoardsDataGridView = New System.Windows.Forms.DataGridView()
        Me.BoardsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KP_BoardsDataSet = New GarnoNor.KP_BoardsDataSet()
        Me.Apply_BTN = New System.Windows.Forms.Button()
        Me.relay_data_timer = New System.Windows.Forms.Timer(Me.components)
        Me.SysManBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysManTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter()
        Me.TableAdapterManager1 = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager()
        Me.SettingsTableAdapter = New GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter()
        Me.smr1_select = New System.Windows.Forms.ComboBox()
        Me.smr2_select = New System.Windows.Forms.ComboBox()
        Me.smr1_stat_label = New System.Windows.Forms.Label()
        Me.smr2_stat_label = New System.Windows.Forms.Label()
        Me.sm_status1 = New System.Windows.Forms.Label()
        Me.sm_status2 = New System.Windows.Forms.Label()
        Me.BoardsTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter()
        Me.RelaysTableAdapter = New GarnoNor.KP_BoardsDataSetTableAdapters.RelaysTableAdapter()
        Me.done = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KplogdbDataSet = New GarnoNor.kplogdbDataSet()
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusTableAdapter1 = New GarnoNor.kplogdbDataSetTableAdapters.statusTableAdapter()
        Me.TableAdapterManager2 = New GarnoNor.kplogdbDataSetTableAdapters.TableAdapterManager()
        Me.Holiday_edit = New System.Windows.Forms.Button()
        Me.rOff = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.rOn = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RelaysDataGridView = New System.Windows.Forms.DataGridView()
        Me.Relay_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.state = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RelaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager()
        Me.rzonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Relay1State = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Relay1Command = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Relay2State = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Relay2Command = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Sm_r1_nameLabel = New System.Windows.Forms.Label()
        Sm_r2_nameLabel = New System.Windows.Forms.Label()
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoardsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysManBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KplogdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelaysDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rzonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sm_r1_nameLabel
        '
        Sm_r1_nameLabel.BackColor = System.Drawing.SystemColors.Window
        Sm_r1_nameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sm_r1_nameLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "sm_r1_name", True))
        Sm_r1_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Sm_r1_nameLabel.Location = New System.Drawing.Point(4, 251)
        Sm_r1_nameLabel.Name = "Sm_r1_nameLabel"
        Sm_r1_nameLabel.Size = New System.Drawing.Size(205, 25)
        Sm_r1_nameLabel.TabIndex = 7
        Sm_r1_nameLabel.Text = "sm r1 name:"
        Sm_r1_nameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SettingsBindingSource
        '
        Me.SettingsBindingSource.DataMember = "Settings"
        Me.SettingsBindingSource.DataSource = Me.GarnoNorSettingsDataSet
        '
        'GarnoNorSettingsDataSet
        '
        Me.GarnoNorSettingsDataSet.DataSetName = "GarnoNorSettingsDataSet"
        Me.GarnoNorSettingsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sm_r2_nameLabel
        '
        Sm_r2_nameLabel.BackColor = System.Drawing.SystemColors.Window
        Sm_r2_nameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Sm_r2_nameLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SettingsBindingSource, "sm_r2_name", True))
        Sm_r2_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Sm_r2_nameLabel.Location = New System.Drawing.Point(4, 275)
        Sm_r2_nameLabel.Name = "Sm_r2_nameLabel"
        Sm_r2_nameLabel.Size = New System.Drawing.Size(205, 25)
        Sm_r2_nameLabel.TabIndex = 9
        Sm_r2_nameLabel.Text = "sm r2 name:"
        Sm_r2_nameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoardsDataGridView
        '
        Me.BoardsDataGridView.AllowUserToAddRows = False
        Me.BoardsDataGridView.AllowUserToDeleteRows = False
        Me.BoardsDataGridView.AllowUserToResizeColumns = False
        Me.BoardsDataGridView.AllowUserToResizeRows = False
        Me.BoardsDataGridView.AutoGenerateColumns = False
        Me.BoardsDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BoardsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.BoardsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BoardsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.Status, Me.Relay1State, Me.Relay1Command, Me.Relay2State, Me.Relay2Command})
        Me.BoardsDataGridView.DataSource = Me.BoardsBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BoardsDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.BoardsDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.BoardsDataGridView.Location = New System.Drawing.Point(3, 30)
        Me.BoardsDataGridView.MultiSelect = False
        Me.BoardsDataGridView.Name = "BoardsDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BoardsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.BoardsDataGridView.RowHeadersVisible = False
        Me.BoardsDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.BoardsDataGridView.ShowCellToolTips = False
        Me.BoardsDataGridView.Size = New System.Drawing.Size(845, 218)
        Me.BoardsDataGridView.TabIndex = 1
        '
        'BoardsBindingSource
        '
        Me.BoardsBindingSource.DataMember = "Boards"
        Me.BoardsBindingSource.DataSource = Me.KP_BoardsDataSet
        Me.BoardsBindingSource.Filter = ""
        '
        'KP_BoardsDataSet
        '
        Me.KP_BoardsDataSet.DataSetName = "KP_BoardsDataSet"
        Me.KP_BoardsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Apply_BTN
        '
        Me.Apply_BTN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Apply_BTN.Enabled = False
        Me.Apply_BTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Apply_BTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Apply_BTN.Location = New System.Drawing.Point(583, 260)
        Me.Apply_BTN.Name = "Apply_BTN"
        Me.Apply_BTN.Size = New System.Drawing.Size(113, 32)
        Me.Apply_BTN.TabIndex = 3
        Me.Apply_BTN.Text = "Apply / Update"
        Me.Apply_BTN.UseVisualStyleBackColor = True
        '
        'relay_data_timer
        '
        Me.relay_data_timer.Enabled = True
        Me.relay_data_timer.Interval = 2000
        '
        'SysManBindingSource
        '
        Me.SysManBindingSource.DataMember = "SysMan"
        Me.SysManBindingSource.DataSource = Me.GarnoNorSettingsDataSet
        '
        'SysManTableAdapter
        '
        Me.SysManTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.controls_statusTableAdapter = Nothing
        Me.TableAdapterManager1.SettingsTableAdapter = Nothing
        Me.TableAdapterManager1.SysManTableAdapter = Me.SysManTableAdapter
        Me.TableAdapterManager1.UpdateOrder = GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SettingsTableAdapter
        '
        Me.SettingsTableAdapter.ClearBeforeFill = True
        '
        'smr1_select
        '
        Me.smr1_select.BackColor = System.Drawing.SystemColors.ControlLight
        Me.smr1_select.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.smr1_select.FormattingEnabled = True
        Me.smr1_select.Items.AddRange(New Object() {"Normal", "Open Once", "Hold Open", "Timers Off"})
        Me.smr1_select.Location = New System.Drawing.Point(382, 251)
        Me.smr1_select.Name = "smr1_select"
        Me.smr1_select.Size = New System.Drawing.Size(175, 24)
        Me.smr1_select.TabIndex = 10
        Me.smr1_select.Text = "     SELECT COMMAND"
        '
        'smr2_select
        '
        Me.smr2_select.BackColor = System.Drawing.SystemColors.ControlLight
        Me.smr2_select.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.smr2_select.FormattingEnabled = True
        Me.smr2_select.Items.AddRange(New Object() {"Normal", "Open Once", "Hold Open", "Timers Off"})
        Me.smr2_select.Location = New System.Drawing.Point(382, 276)
        Me.smr2_select.Name = "smr2_select"
        Me.smr2_select.Size = New System.Drawing.Size(175, 24)
        Me.smr2_select.TabIndex = 11
        Me.smr2_select.Text = "     SELECT COMMAND"
        '
        'smr1_stat_label
        '
        Me.smr1_stat_label.BackColor = System.Drawing.SystemColors.Window
        Me.smr1_stat_label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.smr1_stat_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.smr1_stat_label.Location = New System.Drawing.Point(282, 251)
        Me.smr1_stat_label.Name = "smr1_stat_label"
        Me.smr1_stat_label.Size = New System.Drawing.Size(101, 25)
        Me.smr1_stat_label.TabIndex = 12
        Me.smr1_stat_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'smr2_stat_label
        '
        Me.smr2_stat_label.BackColor = System.Drawing.SystemColors.Window
        Me.smr2_stat_label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.smr2_stat_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.smr2_stat_label.Location = New System.Drawing.Point(282, 275)
        Me.smr2_stat_label.Name = "smr2_stat_label"
        Me.smr2_stat_label.Size = New System.Drawing.Size(101, 25)
        Me.smr2_stat_label.TabIndex = 13
        Me.smr2_stat_label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sm_status1
        '
        Me.sm_status1.BackColor = System.Drawing.SystemColors.Window
        Me.sm_status1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sm_status1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sm_status1.Location = New System.Drawing.Point(208, 251)
        Me.sm_status1.Name = "sm_status1"
        Me.sm_status1.Size = New System.Drawing.Size(75, 25)
        Me.sm_status1.TabIndex = 14
        Me.sm_status1.Text = "?"
        Me.sm_status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sm_status2
        '
        Me.sm_status2.BackColor = System.Drawing.SystemColors.Window
        Me.sm_status2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sm_status2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sm_status2.Location = New System.Drawing.Point(208, 275)
        Me.sm_status2.Name = "sm_status2"
        Me.sm_status2.Size = New System.Drawing.Size(75, 25)
        Me.sm_status2.TabIndex = 15
        Me.sm_status2.Text = "?"
        Me.sm_status2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoardsTableAdapter
        '
        Me.BoardsTableAdapter.ClearBeforeFill = True
        '
        'RelaysTableAdapter
        '
        Me.RelaysTableAdapter.ClearBeforeFill = True
        '
        'done
        '
        Me.done.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.done.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.done.Location = New System.Drawing.Point(718, 260)
        Me.done.Name = "done"
        Me.done.Size = New System.Drawing.Size(113, 32)
        Me.done.TabIndex = 16
        Me.done.Text = "Done"
        Me.done.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(197, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(533, 22)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Select a RELAY and a COMMAND then press the APPLY button."
        '
        'KplogdbDataSet
        '
        Me.KplogdbDataSet.DataSetName = "kplogdbDataSet"
        Me.KplogdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "status"
        Me.StatusBindingSource.DataSource = Me.KplogdbDataSet
        '
        'StatusTableAdapter1
        '
        Me.StatusTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.logTableAdapter = Nothing
        Me.TableAdapterManager2.statusTableAdapter = Me.StatusTableAdapter1
        Me.TableAdapterManager2.UpdateOrder = GarnoNor.kplogdbDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Holiday_edit
        '
        Me.Holiday_edit.Location = New System.Drawing.Point(749, 3)
        Me.Holiday_edit.Name = "Holiday_edit"
        Me.Holiday_edit.Size = New System.Drawing.Size(89, 23)
        Me.Holiday_edit.TabIndex = 20
        Me.Holiday_edit.Text = "Edit Holidays"
        Me.Holiday_edit.UseVisualStyleBackColor = True
        '
        'rOff
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rOff.DefaultCellStyle = DataGridViewCellStyle11
        Me.rOff.HeaderText = "Turn Off"
        Me.rOff.Name = "rOff"
        Me.rOff.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.rOff.Text = "Turn Off"
        Me.rOff.UseColumnTextForButtonValue = True
        Me.rOff.Width = 88
        '
        'rOn
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rOn.DefaultCellStyle = DataGridViewCellStyle12
        Me.rOn.HeaderText = "Turn On"
        Me.rOn.Name = "rOn"
        Me.rOn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.rOn.Text = "Turn On"
        Me.rOn.UseColumnTextForButtonValue = True
        Me.rOn.Width = 88
        '
        'Column2
        '
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 75
        '
        'RelaysDataGridView
        '
        Me.RelaysDataGridView.AllowUserToAddRows = False
        Me.RelaysDataGridView.AllowUserToDeleteRows = False
        Me.RelaysDataGridView.AllowUserToResizeColumns = False
        Me.RelaysDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelaysDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.RelaysDataGridView.AutoGenerateColumns = False
        Me.RelaysDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RelaysDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.RelaysDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RelaysDataGridView.ColumnHeadersVisible = False
        Me.RelaysDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Relay_name, Me.state, Me.Column2, Me.rOn, Me.rOff})
        Me.RelaysDataGridView.DataSource = Me.RelaysBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RelaysDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.RelaysDataGridView.Location = New System.Drawing.Point(12, 10)
        Me.RelaysDataGridView.MultiSelect = False
        Me.RelaysDataGridView.Name = "RelaysDataGridView"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RelaysDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.RelaysDataGridView.RowHeadersVisible = False
        Me.RelaysDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RelaysDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.RelaysDataGridView.ShowCellToolTips = False
        Me.RelaysDataGridView.Size = New System.Drawing.Size(125, 21)
        Me.RelaysDataGridView.TabIndex = 15
        Me.RelaysDataGridView.Visible = False
        '
        'Relay_name
        '
        Me.Relay_name.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Relay_name.DataPropertyName = "Relay_name"
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay_name.DefaultCellStyle = DataGridViewCellStyle15
        Me.Relay_name.HeaderText = "Relay_name"
        Me.Relay_name.Name = "Relay_name"
        '
        'state
        '
        Me.state.DataPropertyName = "state"
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.state.DefaultCellStyle = DataGridViewCellStyle16
        Me.state.HeaderText = "state"
        Me.state.Name = "state"
        Me.state.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.state.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'RelaysBindingSource
        '
        Me.RelaysBindingSource.DataMember = "Relays"
        Me.RelaysBindingSource.DataSource = Me.KP_BoardsDataSet
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BoardsTableAdapter = Me.BoardsTableAdapter
        Me.TableAdapterManager.countsTableAdapter = Nothing
        Me.TableAdapterManager.KPZonesTableAdapter = Nothing
        Me.TableAdapterManager.RelaysTableAdapter = Me.RelaysTableAdapter
        Me.TableAdapterManager.UpdateOrder = GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'rzonesBindingSource
        '
        Me.rzonesBindingSource.DataMember = "Boards"
        Me.rzonesBindingSource.DataSource = Me.KP_BoardsDataSet
        Me.rzonesBindingSource.Filter = "EntryExit = 'Relays'"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn5.HeaderText = "LOCATION"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Status.DataPropertyName = "Status"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status.DefaultCellStyle = DataGridViewCellStyle7
        Me.Status.HeaderText = "STATUS"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Status.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Status.Width = 75
        '
        'Relay1State
        '
        Me.Relay1State.DataPropertyName = "Relay1State"
        Me.Relay1State.HeaderText = "RELAY 1"
        Me.Relay1State.Name = "Relay1State"
        Me.Relay1State.ReadOnly = True
        Me.Relay1State.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Relay1State.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Relay1Command
        '
        Me.Relay1Command.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Relay1Command.DataPropertyName = "r1 command"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay1Command.DefaultCellStyle = DataGridViewCellStyle8
        Me.Relay1Command.HeaderText = "RELAY 1 COMMAND"
        Me.Relay1Command.Items.AddRange(New Object() {"     SELECT COMMAND", "Normal", "Open Once", "Hold Open", "Timers Off", "Area Closed"})
        Me.Relay1Command.Name = "Relay1Command"
        Me.Relay1Command.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Relay1Command.Width = 175
        '
        'Relay2State
        '
        Me.Relay2State.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Relay2State.DataPropertyName = "Relay2State"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay2State.DefaultCellStyle = DataGridViewCellStyle9
        Me.Relay2State.HeaderText = "RELAY 2"
        Me.Relay2State.Name = "Relay2State"
        Me.Relay2State.ReadOnly = True
        Me.Relay2State.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Relay2State.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Relay2Command
        '
        Me.Relay2Command.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Relay2Command.DataPropertyName = "r2 command"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay2Command.DefaultCellStyle = DataGridViewCellStyle21
        Me.Relay2Command.HeaderText = "RELAY 2 COMMAND"
        Me.Relay2Command.Items.AddRange(New Object() {"     SELECT COMMAND", "Normal", "Open Once", "Hold Open", "Timers Off"})
        Me.Relay2Command.Name = "Relay2Command"
        Me.Relay2Command.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Relay2Command.Width = 175
        '
        'RelayControls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(848, 304)
        Me.ControlBox = False
        Me.Controls.Add(Me.Holiday_edit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.done)
        Me.Controls.Add(Me.RelaysDataGridView)
        Me.Controls.Add(Me.sm_status2)
        Me.Controls.Add(Me.sm_status1)
        Me.Controls.Add(Me.smr2_stat_label)
        Me.Controls.Add(Me.smr1_stat_label)
        Me.Controls.Add(Me.smr2_select)
        Me.Controls.Add(Me.smr1_select)
        Me.Controls.Add(Sm_r2_nameLabel)
        Me.Controls.Add(Sm_r1_nameLabel)
        Me.Controls.Add(Me.Apply_BTN)
        Me.Controls.Add(Me.BoardsDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RelayControls"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relay Controls"
        Me.TopMost = True
        CType(Me.SettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GarnoNorSettingsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoardsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KP_BoardsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysManBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KplogdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelaysDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rzonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KP_BoardsDataSet As GarnoNor.KP_BoardsDataSet
    Friend WithEvents BoardsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BoardsTableAdapter As GarnoNor.KP_BoardsDataSetTableAdapters.BoardsTableAdapter
    Friend WithEvents TableAdapterManager As GarnoNor.KP_BoardsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BoardsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Apply_BTN As System.Windows.Forms.Button
    Friend WithEvents relay_data_timer As System.Windows.Forms.Timer
    Friend WithEvents GarnoNorSettingsDataSet As GarnoNor.GarnoNorSettingsDataSet
    Friend WithEvents SysManBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysManTableAdapter As GarnoNor.GarnoNorSettingsDataSetTableAdapters.SysManTableAdapter
    Friend WithEvents TableAdapterManager1 As GarnoNor.GarnoNorSettingsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SettingsTableAdapter As GarnoNor.GarnoNorSettingsDataSetTableAdapters.SettingsTableAdapter
    Friend WithEvents smr2_select As System.Windows.Forms.ComboBox
    Friend WithEvents smr1_stat_label As System.Windows.Forms.Label
    Friend WithEvents smr2_stat_label As System.Windows.Forms.Label
    Friend WithEvents smr1_select As System.Windows.Forms.ComboBox
    Friend WithEvents sm_status1 As System.Windows.Forms.Label
    Friend WithEvents sm_status2 As System.Windows.Forms.Label
    Friend WithEvents rzonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RelaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RelaysTableAdapter As GarnoNor.KP_BoardsDataSetTableAdapters.RelaysTableAdapter
    Friend WithEvents done As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KplogdbDataSet As GarnoNor.kplogdbDataSet
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusTableAdapter As GarnoNor.kplogdbDataSetTableAdapters.statusTableAdapter
    Friend WithEvents StatusTableAdapter1 As GarnoNor.kplogdbDataSetTableAdapters.statusTableAdapter
    Friend WithEvents TableAdapterManager2 As GarnoNor.kplogdbDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Holiday_edit As System.Windows.Forms.Button
    Friend WithEvents rOff As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents rOn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents state As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Relay_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RelaysDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Relay1State As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Relay1Command As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Relay2State As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Relay2Command As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
